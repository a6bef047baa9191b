' Keeps a recipient list in a JSON settings file, builds one HTML daily report from a set of
' report fragments, and mails it to each recipient over SMTP, writing every step to a per-day log
' file. The constructor first picks a writable home folder, and the settings file, the log folder
' and the deployed copy all sit under it. Load fills the model properties that Validate, SendTests
' and ApplyScheduler read, so it has to run before them. ApplyScheduler copies the application
' folder into the deployed folder and registers a Windows scheduled task that runs that copy with
' the /auto argument. Display names and e-mail addresses are paired by index, so the two lists
' must stay the same length.
Imports System.IO
Imports System.Diagnostics
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.Security.Principal
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class MailAgent

#Region "CONFIG"

    ''' <summary>
    ''' Public constant that SendTests does not use, because SendTests builds its own subject for
    ''' each message.
    ''' </summary>
    Public Const SubjectConst As String = "SelviRo Hesabat"

    ' SMTP
    Const SmtpServer As String = "webmail.mailhost.example"
    ''' <summary>
    ''' Port passed to every SmtpClient that SendTests creates.
    ''' </summary>
    Const SmtpPort As Integer = 587
    Const SmtpUser As String = "reports@mailhost.example"
    Const SmtpPass As String = "<SMTP_PASSWORD>"

    ''' <summary>
    ''' Set once in the constructor. Every path property below is built from it, so it must be set
    ''' before any of them, Log included, is used.
    ''' </summary>
    Private ReadOnly HomeDir As String
    ''' <summary>
    ''' Folder of the running executable. It is the source of the older settings file and of
    ''' everything EnsureDeployedCopy copies.
    ''' </summary>
    Private ReadOnly AppDir As String

#End Region

#Region "DEFAULTS & PATHS"

    ''' <summary>
    ''' Placeholder pair written on first run. Validate rejects the settings while both lists still
    ''' equal these exactly.
    ''' </summary>
    Private Shared ReadOnly DefaultNames As List(Of String) = New List(Of String) From {"Müəsissə adı"}
    Private Shared ReadOnly DefaultEmails As List(Of String) = New List(Of String) From {"mueisse@muesise.com"}

    Public ReadOnly Property SettingsPath As String
        Get
            Return Path.Combine(HomeDir, "mailsettings.json")
        End Get
    End Property

    Private ReadOnly Property LogDir As String
        Get
            Return Path.Combine(HomeDir, "Logs")
        End Get
    End Property

    ''' <summary>
    ''' Computed again on each call, so a long-running process moves to a new file at midnight;
    ''' entries at 23:59 and 00:01 land in different files.
    ''' </summary>
    Private ReadOnly Property TodayLogFile As String
        Get
            Return Path.Combine(LogDir, DateTime.Now.ToString("yyyy-MM-dd") & ".log")
        End Get
    End Property

    Private ReadOnly Property DeployedDir As String
        Get
            Return Path.Combine(HomeDir, "agent")
        End Get
    End Property

    ''' <summary>
    ''' Same file name as the running executable, but inside the deployed folder. This is the path
    ''' the scheduled task launches.
    ''' </summary>
    Private ReadOnly Property DeployedExe As String
        Get
            Return Path.Combine(DeployedDir, Path.GetFileName(Application.ExecutablePath))
        End Get
    End Property

#End Region

#Region "MODEL"

    ''' <summary>
    ''' Entry i is the sender display name for EmailList entry i.
    ''' </summary>
    Public Property DisplayNames As List(Of String) = New List(Of String)
    Public Property EmailList As List(Of String) = New List(Of String)
    Public Property AutoEnabled As Boolean = False
    ''' <summary>
    ''' Must be two-digit HH:mm, because CreateOrUpdateTask passes it to schtasks as written. Load
    ''' writes 13:10 instead when it creates a new settings file.
    ''' </summary>
    Public Property DailyTime As String = "23:00"
    ''' <summary>
    ''' Compared as an exact string in CreateOrUpdateTask and GetPeriodicMinutes. Any value other
    ''' than the daily label must match one of the periodic labels, or task creation throws.
    ''' </summary>
    Public Property SendMode As String = "Gündə 1 dəfə"

#End Region

#Region "CONSTRUCTOR"

    Public Sub New()
        AppDir = Path.GetDirectoryName(Application.ExecutablePath)

        Dim localData As String = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
            "SelviRoMailAgent"
        )

        ' Tries the machine-wide data folder first, which every account and the SYSTEM task can
        ' reach. If the test write there fails, it falls back to the per-user folder.
        Dim canUse As Boolean = EnsureFolderWritable(localData)
        If canUse Then
            HomeDir = localData
        Else
            Dim localUser As String = Path.Combine(
                Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
                "SelviRoMailAgent"
            )
            ' The result of this second check is ignored; HomeDir becomes the per-user folder
            ' either way.
            EnsureFolderWritable(localUser)
            HomeDir = localUser
        End If

        ' Creation errors are swallowed here. Load, Save and Log each catch their own file errors
        ' later.
        Try : Directory.CreateDirectory(HomeDir) : Catch : End Try
        GrantUsersModify(HomeDir)
        ' Changing ownership needs elevation, so the deployed folder is tightened only when the
        ' process runs as administrator and the folder already exists.
        If IsAdmin() AndAlso Directory.Exists(DeployedDir) Then RestrictDeployedAccess(DeployedDir)

        Try
            ' Copies a settings file left beside the executable into HomeDir once. An existing
            ' HomeDir file is never overwritten, and copy errors are ignored.
            Dim legacy = Path.Combine(AppDir, "mailsettings.json")
            If File.Exists(legacy) AndAlso Not File.Exists(SettingsPath) Then
                File.Copy(legacy, SettingsPath, True)
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "VALIDATION"

    Public Function ParseList(ByVal raw As String) As List(Of String)
        If String.IsNullOrWhiteSpace(raw) Then Return New List(Of String)()
        Return raw.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries) _
                  .Select(Function(s) s.Trim()) _
                  .Where(Function(s) s.Length > 0) _
                  .ToList()
    End Function

    ''' <summary>
    ''' An account that is an administrator but not elevated is reported as not in the role. Any
    ''' failure also counts as not admin.
    ''' </summary>
    Private Function IsAdmin() As Boolean
        Try
            Dim id = WindowsIdentity.GetCurrent()
            Dim wp = New WindowsPrincipal(id)
            Return wp.IsInRole(WindowsBuiltInRole.Administrator)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Names are compared case-sensitively and e-mails case-insensitively, and both must match in
    ''' full length and order. A list holding the placeholder plus one more entry does not count as
    ''' placeholders.
    ''' </summary>
    Private Function UsingDefaultPlaceholders() As Boolean
        Return DisplayNames.SequenceEqual(DefaultNames, StringComparer.Ordinal) AndAlso
               EmailList.SequenceEqual(DefaultEmails, StringComparer.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Runs its checks in a fixed order and returns the first failure's message. The order is:
    ''' empty lists, count mismatch, placeholders, address shape, time format. An empty message
    ''' means every check passed.
    ''' </summary>
    Public Function Validate() As (OK As Boolean, Msg As String)
        If DisplayNames.Count = 0 Then Return (False, "Görünən ad(lar) boşdur.")
        If EmailList.Count = 0 Then Return (False, "E-poçt siyahısı boşdur.")
        If DisplayNames.Count <> EmailList.Count Then
            Return (False,
            "Uyğunsuzluq: görünən ad sayı ilə e-poçt sayı bərabər olmalıdır." & vbCrLf &
            "Nümunə: Mağaza 1, Mağaza 2  —  magaza1@domain.az, magaza2@domain.az")
        End If

        If UsingDefaultPlaceholders() Then
            Return (False, "Nümunə dəyərləri istifadə olunur. 'Müəsissə adı' və 'mueisse@muesise.com' əvəzinə öz məlumatlarınızı yazın.")
        End If

        Dim mailRx = New Regex("^[^@\s]+@[^@\s]+\.[^@\s]+$", RegexOptions.IgnoreCase)
        For Each m In EmailList
            If Not mailRx.IsMatch(m) Then Return (False, "Yanlış e-poçt formatı: " & m)
        Next

        Dim t As DateTime
        ' Needs two-digit hours and minutes, so "09:05" passes and "9:05" fails. The parsed value
        ' itself is discarded.
        If Not DateTime.TryParseExact(DailyTime, "HH\:mm", Globalization.CultureInfo.InvariantCulture,
                                      Globalization.DateTimeStyles.None, t) Then
            Return (False, "Cədvəl saatı düzgün deyil (HH:mm).")
        End If

        Return (True, "")
    End Function

#End Region

#Region "LOAD / SAVE"

    ''' <summary>
    ''' On first run it writes the placeholder settings to disk, so the file exists next time.
    ''' Otherwise only keys found in the file replace the current values.
    ''' </summary>
    Public Sub Load()
        Try
            If Not File.Exists(SettingsPath) Then
                DisplayNames = New List(Of String)(DefaultNames)
                EmailList = New List(Of String)(DefaultEmails)
                AutoEnabled = False
                DailyTime = "13:10"
                SendMode = "Gündə 1 dəfə"
                Save()
                Return
            End If

            Dim json = File.ReadAllText(SettingsPath)
            Dim obj = JObject.Parse(json)

            ' Older files may hold only a single "Basliq" title, which becomes a one-item name
            ' list.
            If obj("DisplayNames") IsNot Nothing Then
                DisplayNames = obj("DisplayNames").ToObject(Of List(Of String))()
            ElseIf obj("Basliq") IsNot Nothing Then
                DisplayNames = New List(Of String) From {CStr(obj("Basliq"))}
            End If

            If obj("EmailList") IsNot Nothing Then
                EmailList = obj("EmailList").ToObject(Of List(Of String))()
            End If

            Dim tok As JToken = Nothing
            ' A missing or null key leaves the current value as it is. A non-boolean value throws
            ' into the catch, which skips all the keys after it.
            If obj.TryGetValue("AutoEnabled", tok) AndAlso tok.Type <> JTokenType.Null Then
                AutoEnabled = Newtonsoft.Json.Linq.Extensions.Value(Of Boolean)(tok)
            End If

            Dim tok2 As JToken = Nothing
            ' Taken as text without a format check; Validate and CreateOrUpdateTask check it
            ' later.
            If obj.TryGetValue("DailyTime", tok2) AndAlso tok2.Type <> JTokenType.Null Then
                DailyTime = tok2.ToString()
            End If

            Dim tok3 As JToken = Nothing
            ' Unlike the other keys, a missing SendMode resets to the daily mode instead of
            ' keeping the current value.
            If obj.TryGetValue("SendMode", tok3) AndAlso tok3.Type <> JTokenType.Null Then
                SendMode = tok3.ToString()
            Else
                SendMode = "Gündə 1 dəfə"
            End If

        Catch ex As Exception
            ' Only logged. Properties assigned before the failure keep their new values.
            Log("Load() xətası: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes all five model values as indented JSON, replacing the whole file. Errors are logged
    ''' and not thrown, so callers cannot tell that a save failed.
    ''' </summary>
    Public Sub Save()
        Try
            Dim j = New JObject()
            j("DisplayNames") = JArray.FromObject(DisplayNames)
            j("EmailList") = JArray.FromObject(EmailList)
            j("AutoEnabled") = AutoEnabled
            j("DailyTime") = DailyTime
            j("SendMode") = SendMode

            ' Created again in case the constructor's attempt failed or the folder was removed
            ' since.
            Directory.CreateDirectory(HomeDir)
            File.WriteAllText(SettingsPath, j.ToString(Formatting.Indented))
        Catch ex As Exception
            Log("Save() xətası: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "REPORT HTML"

    ''' <summary>
    ''' Each ReportQueries call returns an HTML fragment. They are fetched in one order and joined
    ''' in another, so the Return expression, not the order of the calls, decides the section
    ''' layout.
    ''' </summary>
    Private Function BuildHtmlReport() As String

        ' Uses the first display name as the report title, or a fixed title when the list is
        ' empty.
        Dim mueisseAdi As String = If(DisplayNames IsNot Nothing AndAlso DisplayNames.Count > 0, DisplayNames(0), "SelviRo")

        Dim reports As New ReportQueries()

        Dim templateHtml = reports.GetMenfeetTodayHtml()
        Dim lisensiyaHtml = reports.GetLisenziyaHtml()
        Dim satisTodayHtml = reports.GetSatisTodayHtml()
        Dim enCokSatilanHtml = reports.GetEnCokSatilanHtml()
        Dim satilmayanHtml = reports.GetSatilmayanMehsullarHtml()
        Dim anbarHesabatHtml = reports.GetAnbarHesabatHtml()
        Dim gunHesabatiHtml = reports.GetGunHesabatiHtml()
        Dim cariHesabatiHtml = reports.GetCariHesabatHtml()
        Dim imtinaHtml = reports.GetImtinaOlunanlarHtml()
        Dim sairXerclerHtml = reports.GetSairXerclerHtml()
        Dim partnyorOdenisHtml = reports.GetPartnyorOdenisHtml()
        Dim qaytarilanMehsullarHtml = reports.GetQaytarilanMehsullarHtml()
        Dim saticilarHesabatiHtml = reports.GetSaticilarHesabatiHtml()

        ' All styling sits in the head. The report-* rules match no markup written in this method,
        ' so they style only classes used inside the fragment strings.
        Return "<html>" & vbCrLf &
        "<head>" & vbCrLf &
        "<meta name='viewport' content='width=device-width, initial-scale=1'>" & vbCrLf &
        "<style>" & vbCrLf &
        "  body {font-family:'Segoe UI',sans-serif;background:#f3f6fa;margin:0;padding:0;}" & vbCrLf &
        "  .container {max-width:750px;background:#fff;margin:20px auto;border-radius:10px;box-shadow:0 4px 10px rgba(0,0,0,0.08);overflow:hidden;}" & vbCrLf &
        "  .header {background:linear-gradient(90deg,#0078D7,#005A9E);color:#fff;padding:25px;text-align:center;}" & vbCrLf &
        "  .header h1 {margin:0;font-size:22px;}" & vbCrLf &
        "  .section {padding:20px;}" & vbCrLf &
        "  h2 {color:#0078D7;font-size:18px;border-bottom:2px solid #0078D7;padding-bottom:5px;margin-bottom:15px;}" & vbCrLf &
        "  .data-table {width:100%;border-collapse:collapse;}" & vbCrLf &
        "  .data-table th {background:#0078D7;color:#fff;text-align:left;padding:8px;}" & vbCrLf &
        "  .data-table td {padding:8px;border-bottom:1px solid #eee;}" & vbCrLf &
        "  .data-table tr:nth-child(even) {background:#f9f9f9;}" & vbLf &
        "  .data-table .total {background:#e8f0ff;font-weight:bold;}" & vbLf &
        "  .report-block{margin:20px;border:1px solid #d6dee8;border-radius:10px;overflow:hidden;background:#fff;}" & vbLf &
        "  .report-header{background:#2f4f4f;color:#fff;padding:16px 18px;display:flex;justify-content:space-between;gap:12px;align-items:flex-start;}" & vbLf &
        "  .report-header h2{border:0;color:#fff;margin:0 0 6px 0;padding:0;font-size:20px;}" & vbLf &
        "  .report-header p{margin:0;color:#e2e8f0;font-size:13px;}" & vbLf &
        "  .report-range{text-align:right;min-width:170px;}" & vbLf &
        "  .report-range span{display:block;color:#cbd5e1;font-size:12px;font-weight:bold;}" & vbLf &
        "  .report-range b{display:block;color:#fff;font-size:13px;margin-top:6px;}" & vbLf &
        "  .report-body{padding:14px 16px;}" & vbLf &
        "  .report-section-title{background:#f5f5f5;color:#1e293b;font-weight:bold;font-size:16px;padding:8px 10px;margin:12px 0 10px 0;}" & vbLf &
        "  .report-card-grid{display:grid;grid-template-columns:repeat(4,minmax(0,1fr));gap:10px;margin-bottom:12px;}" & vbLf &
        "  .report-card-grid.two{grid-template-columns:repeat(2,minmax(0,1fr));}" & vbLf &
        "  .report-card{border:1px solid #d1d5db;padding:10px;border-radius:4px;min-height:56px;}" & vbLf &
        "  .report-card span{display:block;color:#475569;font-weight:bold;font-size:12px;margin-bottom:8px;}" & vbLf &
        "  .report-card b{display:block;text-align:right;font-size:20px;color:#1e293b;}" & vbLf &
        "  .report-card small{display:block;text-align:right;color:#64748b;font-size:11px;}" & vbLf &
        "  .report-card.blue{background:#f0f8ff;border-color:#b0c4de;}" & vbLf &
        "  .report-card.green{background:#f0fff4;border-color:#98fb98;}" & vbLf &
        "  .report-card.gold{background:#fffde7;border-color:#eee8aa;}" & vbLf &
        "  .report-card.red{background:#fff1f2;border-color:#ffa07a;}" & vbLf &
        "  .report-card.plain{background:#fff;}" & vbLf &
        "  .report-card.dual div{display:flex;justify-content:space-between;gap:8px;}" & vbLf &
        "  .report-card.dual em{font-style:normal;color:#475569;font-size:12px;}" & vbLf &
        "  .report-card.dual b{font-size:14px;}" & vbLf &
        "  .report-note-card{border:1px solid #d1d5db;background:#f8fafc;padding:12px;border-radius:4px;color:#475569;line-height:1.45;}" & vbLf &
        "  .report-status{border:1px solid #d1d5db;background:#f8fafc;padding:12px;margin:10px 0 14px 0;color:#1e293b;}" & vbLf &
        "  .report-status b{display:block;color:#0f517c;font-size:15px;margin-bottom:6px;}" & vbLf &
        "  .report-status span{display:block;}" & vbLf &
        "  .report-status small{display:block;color:#64748b;margin-top:8px;}" & vbLf &
        "  .report-status.compact{font-weight:bold;}" & vbLf &
        "  .report-table{width:100%;border-collapse:collapse;margin-bottom:12px;}" & vbLf &
        "  .report-table th{background:#dcdcdc;color:#1e293b;padding:7px;border:1px solid #d1d5db;font-size:12px;text-align:left;}" & vbLf &
        "  .report-table td{padding:7px;border:1px solid #d1d5db;font-size:12px;}" & vbLf &
        "  .report-table .num{text-align:right;white-space:nowrap;}" & vbLf &
        "  .report-table .strong{font-weight:bold;}" & vbLf &
        "  .report-table .total{font-weight:bold;background:#f8fafc;}" & vbLf &
        "  .compact-table th,.compact-table td{font-size:11px;padding:6px;}" & vbLf &
        "  .footer {text-align:center;background:#f0f4f8;color:#666;padding:15px;font-size:12px;}" & vbLf &
        "  @media(max-width:600px){.header h1{font-size:18px;} h2{font-size:16px;} .data-table th,.data-table td{font-size:13px;padding:6px;} .report-header{display:block}.report-range{text-align:left;margin-top:10px}.report-card-grid,.report-card-grid.two{display:block}.report-card,.report-note-card{margin-bottom:10px}}" & vbLf &
        "</style>" & vbLf &
        "</head>" & vbCrLf &
        "<body>" & vbCrLf &
        "  <div class='container'>" & vbCrLf &
        "    <div class='header'>" & vbCrLf &
        "      <h1>" & mueisseAdi & " Günlük Hesabat</h1>" & vbCrLf &
        "      <p>" & DateTime.Now.ToString("dd.MM.yyyy HH:mm") & "</p>" & vbCrLf &
        "    </div>" &
        lisensiyaHtml &
        gunHesabatiHtml &
        cariHesabatiHtml &
        anbarHesabatHtml &
        satisTodayHtml &
        templateHtml &
        enCokSatilanHtml &
        qaytarilanMehsullarHtml &
        imtinaHtml &
        saticilarHesabatiHtml &
        partnyorOdenisHtml &
        sairXerclerHtml &
        satilmayanHtml & vbCrLf &
        "    <div class='footer'>Bu raport SelviRo sistemindən avtomatik göndərilmişdir.</div>" & vbCrLf &
        "  </div>" & vbCrLf &
        "</body>" & vbCrLf &
        "</html>"
    End Function

#End Region

#Region "SEND"

    ''' <summary>
    ''' Entry point for unattended runs. It logs the start, removes old logs, then sends, catching
    ''' and logging any send failure. A failed ping only adds a warning and does not stop the
    ''' attempt.
    ''' </summary>
    Public Sub SendAuto()
        Log("AUTO START | exe=" & Application.ExecutablePath)
        CleanupOldLogs()

        If Not HasInternet() Then
            Log("Internet testi ugursuz oldu, yine de gondermeye cəhd edilir.")
        End If

        Try
            ' ok is the number of recipients that succeeded, not a boolean; 0 means every send
            ' failed.
            Dim ok = SendTests()
            Log("AUTO DONE | Göndərildi: " & ok)
        Catch ex As SmtpException
            Log("SMTP Xəta: " & ex.StatusCode.ToString() & " | " & ex.Message)
        Catch ex As Exception
            Log("Auto send error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Throws with the validation message when the settings are invalid. Otherwise it builds the
    ''' report once and sends the same body as a separate message to each recipient, over a separate
    ''' SMTP client. One failed address is logged and the loop continues, so three recipients with
    ''' one bad mailbox returns 2.
    ''' </summary>
    Public Function SendTests() As Integer
        Dim v = Validate()
        If Not v.OK Then Throw New Exception(v.Msg)

        Dim html = BuildHtmlReport()
        Dim sent As Integer = 0

        ' Indexing DisplayNames by i relies on Validate having confirmed equal counts.
        For i As Integer = 0 To EmailList.Count - 1
            Dim display = DisplayNames(i)
            Dim mail = EmailList(i)
            Try
                Using msg As New MailMessage()

                    ' The sender address is always the login account; only the shown name changes
                    ' per recipient.
                    msg.From = New MailAddress(SmtpUser, display)
                    ' Adds the first five hex characters of a new GUID after "ID", so two sends in
                    ' the same second still get different subjects.
                    msg.Subject = $"{display} Günlük Hesabat - {DateTime.Now:dd.MM.yyyy HH:mm:ss} - ID{Guid.NewGuid().ToString().Substring(0, 5)}"
                    msg.IsBodyHtml = True
                    msg.Body = html
                    msg.To.Add(mail)
                    msg.Priority = MailPriority.High
                    ' A blind copy to the sending account keeps every outgoing report in that
                    ' mailbox.
                    msg.Bcc.Add(SmtpUser)

                    Using smtp As New SmtpClient(SmtpServer, SmtpPort)
                        smtp.Credentials = New NetworkCredential(SmtpUser, SmtpPass)
                        smtp.EnableSsl = False
                        smtp.Send(msg)
                    End Using
                End Using

                sent += 1
                Log("OK → " & mail & " | From='" & display & "'")

            Catch sx As SmtpException
                Log("FAIL (SMTP) → " & mail & " | " & sx.StatusCode.ToString() & " | " & sx.Message)
            Catch ex As Exception
                Log("FAIL → " & mail & " | " & ex.Message)
            End Try
        Next

        Return sent
    End Function

#End Region

#Region "SCHEDULER"

    ''' <summary>
    ''' Create, query, change and delete all find the task by this name, so a task registered under
    ''' an earlier name would no longer be found.
    ''' </summary>
    Private Const TaskName As String = "SelviRo Mail Task"

    ''' <summary>
    ''' When enabled, it refreshes the deployed copy and then recreates the task. When disabled, it
    ''' removes or disables the task. Errors are logged and rethrown so the caller can report them.
    ''' </summary>
    Public Sub ApplyScheduler()
        Try
            If AutoEnabled Then
                ' Must come before task creation, because the task runs DeployedExe and not the
                ' running executable.
                EnsureDeployedCopy()
                CreateOrUpdateTask()
            Else
                DisableOrDeleteTask()
            End If
        Catch ex As Exception
            Log("ApplyScheduler() xətası: " & ex.Message)
            Throw
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Refreshes the deployed copy without touching the scheduled task.
    ''' </summary>
    Public Sub SyncDeployed()
        EnsureDeployedCopy()
    End Sub

#Region "HELPERS"
    ''' <summary>
    ''' Mirrors the application folder into DeployedDir, overwriting files of the same name but
    ''' never deleting extra ones. Top-level .log files and a top-level Logs folder are skipped. An
    ''' error stops the copy partway and is only logged.
    ''' </summary>
    Private Sub EnsureDeployedCopy()
        Try
            Directory.CreateDirectory(DeployedDir)
            If IsAdmin() Then RestrictDeployedAccess(DeployedDir)

            For Each f In Directory.GetFiles(AppDir)
                Dim nameOnly = Path.GetFileName(f)
                If nameOnly.EndsWith(".log", StringComparison.OrdinalIgnoreCase) Then Continue For
                File.Copy(f, Path.Combine(DeployedDir, nameOnly), True)
            Next

            For Each dir As String In Directory.GetDirectories(AppDir)
                Dim dName = Path.GetFileName(dir)
                If String.Equals(dName, "Logs", StringComparison.OrdinalIgnoreCase) Then Continue For
                CopyDirRecursive(dir, Path.Combine(DeployedDir, dName))
            Next
        Catch ex As Exception
            Log("EnsureDeployedCopy() xətası: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies depth-first. Each nested call has its own catch, so a failure inside one subfolder is
    ''' logged with that folder's path and the parent goes on with its other subfolders.
    ''' </summary>
    Private Sub CopyDirRecursive(ByVal src As String, ByVal dst As String)
        Try
            Directory.CreateDirectory(dst)
            For Each f In Directory.GetFiles(src)
                File.Copy(f, Path.Combine(dst, Path.GetFileName(f)), True)
            Next
            For Each d In Directory.GetDirectories(src)
                CopyDirRecursive(d, Path.Combine(dst, Path.GetFileName(d)))
            Next
        Catch ex As Exception
            Log("CopyDirRecursive() xətası: " & src & " | " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the exact SendMode labels to minutes; "Hər 3 saat" gives 180. Any other text, the daily
    ''' label included, gives 0, which CreateOrUpdateTask treats as an error.
    ''' </summary>
    Private Function GetPeriodicMinutes() As Integer
        Select Case SendMode
            Case "Hər 2 saat" : Return 120
            Case "Hər 3 saat" : Return 180
            Case "Hər 4 saat" : Return 240
            Case "Hər 5 saat" : Return 300
            Case "Hər 6 saat" : Return 360
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>
    ''' Deletes any existing task, then tries three registrations in turn: as SYSTEM at the highest
    ''' run level, then interactive under the current user, then a plain user task. It returns on
    ''' the first success and throws if all three fail.
    ''' </summary>
    Private Sub CreateOrUpdateTask()
        Dim st = DailyTime
        ' Fails when no task exists yet, as on first setup, so the result is not checked.
        RunSchtasks($"/Delete /TN {Q(TaskName)} /F", True)

        ' The executable path is quoted, then the whole command line is quoted again, so /TR gets
        ' it as one argument together with /auto.
        Dim inner = Q(DeployedExe) & " /auto"
        Dim tr = Q(inner)

        If SendMode = "Gündə 1 dəfə" Then
            Dim parsedTime As DateTime
            ' Checked again here because schtasks takes the string as given for /ST.
            If Not DateTime.TryParseExact(st, "HH\:mm", Globalization.CultureInfo.InvariantCulture,
                                          Globalization.DateTimeStyles.None, parsedTime) Then
                Throw New Exception("Cədvəl saatı düzgün deyil (HH:mm).")
            End If

            Dim cmd1 = $"/Create /TN {Q(TaskName)} /SC DAILY /ST {st} /TR {tr} /RU SYSTEM /RL HIGHEST /F"
            If RunSchtasks(cmd1) Then
                Log("Task yaradıldı (SYSTEM-DAILY) | " & st & " | TR=" & inner)
                Return
            End If

            Dim cmd2 = $"/Create /TN {Q(TaskName)} /SC DAILY /ST {st} /TR {tr} /IT /F"
            If RunSchtasks(cmd2) Then
                Log("Task yaradıldı (USER/IT-DAILY) | " & st & " | TR=" & inner)
                Return
            End If

            Dim cmd3 = $"/Create /TN {Q(TaskName)} /SC DAILY /ST {st} /TR {tr} /F"
            If RunSchtasks(cmd3) Then
                Log("Task yaradıldı (USER/BASIC-DAILY) | " & st & " | TR=" & inner)
                Return
            End If
        Else
            Dim minutes As Integer = GetPeriodicMinutes()
            If minutes <= 0 Then Throw New Exception("Periodik interval tapılmadı.")

            ' Periodic tasks start one minute from now; at 14:37 the first run is 14:38, and then
            ' every /MO minutes.
            Dim startPlus1 = DateTime.Now.AddMinutes(1).ToString("HH:mm")

            Dim cmd1 = $"/Create /TN {Q(TaskName)} /SC MINUTE /MO {minutes} /ST {startPlus1} /TR {tr} /RU SYSTEM /RL HIGHEST /F"
            If RunSchtasks(cmd1) Then
                Log("Task yaradıldı (SYSTEM-PERIODIC) | " & SendMode & " | " & minutes & " dəq | start=" & startPlus1 & " | TR=" & inner)
                Return
            End If

            Dim cmd2 = $"/Create /TN {Q(TaskName)} /SC MINUTE /MO {minutes} /ST {startPlus1} /TR {tr} /IT /F"
            If RunSchtasks(cmd2) Then
                Log("Task yaradıldı (USER/IT-PERIODIC) | " & SendMode & " | " & minutes & " dəq | start=" & startPlus1 & " | TR=" & inner)
                Return
            End If

            Dim cmd3 = $"/Create /TN {Q(TaskName)} /SC MINUTE /MO {minutes} /ST {startPlus1} /TR {tr} /F"
            If RunSchtasks(cmd3) Then
                Log("Task yaradıldı (USER/BASIC-PERIODIC) | " & SendMode & " | " & minutes & " dəq | start=" & startPlus1 & " | TR=" & inner)
                Return
            End If
        End If

        ' Reached only when all three attempts in the chosen branch failed.
        Throw New Exception("Görev yaradıla bilmədi.")
    End Sub

    ''' <summary>
    ''' Deleting the task is tried first. If that fails, it falls back to disabling the task so it
    ''' stops running.
    ''' </summary>
    Private Sub DisableOrDeleteTask()
        If TaskExists() Then
            Dim del = RunSchtasks($"/Delete /TN {Q(TaskName)} /F")
            If del Then
                Log("Task silindi.")
            Else
                RunSchtasks($"/Change /TN {Q(TaskName)} /Disable", True)
                Log("Task deaktiv edildi.")
            End If
        Else
            Log("Silinəcək task tapılmadı.")
        End If
    End Sub

    ''' <summary>
    ''' schtasks /Query exits with 0 only when the named task exists. A failure to start schtasks
    ''' also reads as no task.
    ''' </summary>
    Private Function TaskExists() As Boolean
        Return RunSchtasks($"/Query /TN {Q(TaskName)}")
    End Function

    ''' <summary>
    ''' Runs schtasks from the system folder with no window and captures both output streams. It
    ''' logs the arguments together with the output, and success means exit code 0. An exception
    ''' while starting is logged and reported as failure.
    ''' </summary>
    Private Function RunSchtasks(ByVal args As String, Optional ByVal swallowErrors As Boolean = False) As Boolean
        Try
            Dim exe = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.System), "schtasks.exe")

            Dim psi As New ProcessStartInfo() With {
                .FileName = exe,
                .Arguments = args,
                .CreateNoWindow = True,
                .UseShellExecute = False,
                .RedirectStandardOutput = True,
                .RedirectStandardError = True
            }

            Using p As New Process() With {.StartInfo = psi}
                p.Start()

                ' Both streams are read before WaitForExit, so the logged output is complete.
                Dim so = p.StandardOutput.ReadToEnd()
                Dim se = p.StandardError.ReadToEnd()
                p.WaitForExit()

                Log("schtasks " & args & vbCrLf & so & If(se <> "", vbCrLf & se, ""))

                Return (p.ExitCode = 0)
            End Using
        Catch ex As Exception
            Log("schtasks çağırışı xətası: " & ex.Message)
            Return If(swallowErrors, 0, 0)
        End Try
    End Function

    ''' <summary>
    ''' Wraps the text in double quotes without escaping anything; My Task becomes "My Task".
    ''' </summary>
    Private Function Q(ByVal s As String) As String
        Return """" & s & """"
    End Function

    ''' <summary>
    ''' Appends one timestamped line to today's file under HomeDir. Every error is swallowed, so
    ''' logging never throws into a caller.
    ''' </summary>
    Public Sub Log(ByVal msg As String)
        Try
            If Not Directory.Exists(LogDir) Then Directory.CreateDirectory(LogDir)
            File.AppendAllText(TodayLogFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " | " & msg & Environment.NewLine)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Deletes .log files last written more than 10 days ago; a file from 11 days ago is removed
    ''' and one from 9 days ago stays. Each delete failure is ignored on its own, so one locked file
    ''' does not stop the rest.
    ''' </summary>
    Private Sub CleanupOldLogs()
        Try
            If Not Directory.Exists(LogDir) Then Return
            For Each f In Directory.GetFiles(LogDir, "*.log")
                Dim fi As New FileInfo(f)
                If fi.LastWriteTime < DateTime.Now.AddDays(-10) Then
                    Try : fi.Delete() : Catch : End Try
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends one ping with a 3-second timeout. Any exception or non-success status returns False.
    ''' </summary>
    Private Function HasInternet() As Boolean
        Try
            Using ping As New Ping()
                Dim reply = ping.Send("8.8.8.8", 3000)
                Return (reply IsNot Nothing AndAlso reply.Status = IPStatus.Success)
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Waits up to timeoutMs for the async connect and returns False if it has not finished. A
    ''' refused connection throws in EndConnect and also returns False.
    ''' </summary>
    Private Function CanConnectSmtp(ByVal host As String, ByVal port As Integer, ByVal timeoutMs As Integer) As Boolean
        Try
            Using client As New TcpClient()
                Dim ar = client.BeginConnect(host, port, Nothing, Nothing)
                Dim ok = ar.AsyncWaitHandle.WaitOne(timeoutMs)
                If Not ok Then Return False
                client.EndConnect(ar)
                Return client.Connected
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Proves write access by creating and deleting a small file, since an existing folder says
    ''' nothing about permission. Any error, a failed create included, returns False.
    ''' </summary>
    Private Function EnsureFolderWritable(ByVal target As String) As Boolean
        Try
            If Not Directory.Exists(target) Then
                Directory.CreateDirectory(target)
            End If
            Dim testFile As String = Path.Combine(target, "._wtest")
            File.WriteAllText(testFile, "t")
            File.Delete(testFile)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs icacls to grant modify rights to a group SID, inherited by new files and subfolders and
    ''' applied to existing contents through /T. The exit code is not checked, so the log entry only
    ''' records that icacls ran.
    ''' </summary>
    Private Sub GrantUsersModify(ByVal target As String)
        Try
            Dim p As New Process()
            p.StartInfo = New ProcessStartInfo() With {
                .FileName = "icacls",
                .Arguments = Q(target) & " /grant *S-1-5-32-545:(OI)(CI)M /T /Q",
                .CreateNoWindow = True,
                .UseShellExecute = False,
                .RedirectStandardOutput = True,
                .RedirectStandardError = True
            }
            p.Start()
            p.WaitForExit()
            Log("icacls tətbiq edildi: " & target)
        Catch ex As Exception
            Log("icacls xətası: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs two icacls passes in order: first it sets the owner, then it removes inherited rules
    ''' and replaces the grants, giving full control to two SIDs and read-execute to a third. A
    ''' failed pass is logged and the next still runs, and the final log line is written whatever
    ''' the results.
    ''' </summary>
    Private Sub RestrictDeployedAccess(ByVal target As String)
        For Each args In New String() {
            " /setowner *S-1-5-32-544 /T /C /Q",
            " /inheritance:r /grant:r *S-1-5-18:(OI)(CI)F *S-1-5-32-544:(OI)(CI)F *S-1-5-32-545:(OI)(CI)RX /T /C /Q"
        }
            Try
                Using p As Process = Process.Start(New ProcessStartInfo() With {
                    .FileName = "icacls",
                    .Arguments = Q(target) & args,
                    .CreateNoWindow = True,
                    .UseShellExecute = False
                })
                    p.WaitForExit()
                End Using
            Catch ex As Exception
                Log("icacls xətası: " & ex.Message)
            End Try
        Next
        Log("icacls tətbiq edildi: " & target)
    End Sub
#End Region

End Class

Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports System.Threading.Tasks
Imports Newtonsoft.Json.Linq

Public NotInheritable Class ReportEmailService

    Private Const SmtpServer As String = "mail.reports.example"
    Private Const SmtpPort As Integer = 587
    Private Const SmtpUser As String = "reports@reports.example"
    Private Const SmtpPass As String = "<SMTP_PASSWORD>"
    Private Const SmtpDisplayName As String = "SelviRo Hesabat"

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Reads the first settings file found, prefers the DisplayNames array, and falls back to a
    ''' single Basliq value as a one-item list. A missing file or key gives an exception here or an
    ''' empty list that Validate rejects.
    ''' </summary>
    Public Shared Function LoadSettings() As ReportEmailSettings
        Dim settingsPath = GetSettingsPath()
        If String.IsNullOrWhiteSpace(settingsPath) Then
            Throw New InvalidOperationException("Email ayarları tapılmadı. Əvvəl Sendmail ayarlarını yadda saxlayın.")
        End If

        ' A malformed JSON file raises a parse exception before any field is read.
        Dim root = JObject.Parse(File.ReadAllText(settingsPath))
        Dim settings As New ReportEmailSettings() With {.SettingsPath = settingsPath}

        If root("DisplayNames") IsNot Nothing Then
            settings.DisplayNames = root("DisplayNames").ToObject(Of List(Of String))()
        ElseIf root("Basliq") IsNot Nothing Then
            settings.DisplayNames = New List(Of String) From {root("Basliq").ToString()}
        End If

        If root("EmailList") IsNot Nothing Then
            settings.EmailList = root("EmailList").ToObject(Of List(Of String))()
        End If

        settings.DisplayNames = Normalize(settings.DisplayNames)
        settings.EmailList = Normalize(settings.EmailList)
        Validate(settings)
        Return settings
    End Function

    ''' <summary>
    ''' Checks four candidates in this fixed order and returns the first that exists. It returns
    ''' Nothing when none exist, which LoadSettings turns into an exception.
    ''' </summary>
    Private Shared Function GetSettingsPath() As String
        Dim paths As New List(Of String) From {
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "SelviRoMailAgent", "mailsettings.json"),
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SelviRoMailAgent", "mailsettings.json"),
            Path.Combine(Application.StartupPath, "mailsettings.json"),
            Path.Combine(Application.StartupPath, "emailsend", "mailsettings.json")
        }

        Return paths.FirstOrDefault(Function(p) File.Exists(p))
    End Function

    ''' <summary>
    ''' Turns null input into an empty list, trims each entry, treats null entries as empty, and
    ''' drops entries that end up empty.
    ''' </summary>
    Private Shared Function Normalize(values As IEnumerable(Of String)) As List(Of String)
        If values Is Nothing Then Return New List(Of String)
        Return values.
            Select(Function(v) If(v, String.Empty).Trim()).
            Where(Function(v) v.Length > 0).
            ToList()
    End Function

    Private Shared Sub Validate(settings As ReportEmailSettings)
        If settings.DisplayNames.Count = 0 Then
            Throw New InvalidOperationException("Email ayarında görünən ad boşdur.")
        End If

        If settings.EmailList.Count = 0 Then
            Throw New InvalidOperationException("Email ayarında ünvan siyahısı boşdur.")
        End If

        ' Names and addresses must pair up by index, so equal counts are required even though only
        ' the addresses are used to send.
        If settings.DisplayNames.Count <> settings.EmailList.Count Then
            Throw New InvalidOperationException("Email ayarında görünən ad sayı ilə email sayı bərabər deyil.")
        End If

        ' Rejects settings that still hold exactly this one fixed name and address pair. The name
        ' compares case-sensitively and the address case-insensitively.
        If settings.DisplayNames.SequenceEqual(New List(Of String) From {"Müəsissə adı"}, StringComparer.Ordinal) AndAlso
           settings.EmailList.SequenceEqual(New List(Of String) From {"mueisse@muesise.com"}, StringComparer.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Email ayarında nümunə dəyərlər qalır. Sendmail ayarlarında real email yazın.")
        End If

        Dim emailPattern As New Regex("^[^@\s]+@[^@\s]+\.[^@\s]+$", RegexOptions.IgnoreCase)
        For Each email In settings.EmailList
            If Not emailPattern.IsMatch(email) Then
                Throw New InvalidOperationException("Yanlış email formatı: " & email)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Null entries can't reach the loop because every caller normalizes the list first.
    ''' </summary>
    Private Shared Sub ValidateRecipients(recipients As List(Of String))
        If recipients Is Nothing OrElse recipients.Count = 0 Then
            Throw New InvalidOperationException("Göndəriləcək email ünvanını yazın.")
        End If

        Dim emailPattern As New Regex("^[^@\s]+@[^@\s]+\.[^@\s]+$", RegexOptions.IgnoreCase)
        For Each email In recipients
            If Not emailPattern.IsMatch(email) Then
                Throw New InvalidOperationException("Yanlış email formatı: " & email)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Called once per send batch before any connection is opened.
    ''' </summary>
    Private Shared Sub PrepareTls()
        Foundation.Runtime.TransportPolicy.Apply()
    End Sub

    Private Class SmtpOption
        Public Sub New(port As Integer, enableSsl As Boolean)
            Me.Port = port
            Me.EnableSsl = enableSsl
        End Sub

        Public ReadOnly Property Port As Integer
        Public ReadOnly Property EnableSsl As Boolean
    End Class

    ''' <summary>
    ''' Tries each port and SSL setting in order with a fresh client and returns on the first
    ''' success. Each failure is kept, and the last one is rethrown after all settings fail.
    ''' </summary>
    Private Shared Async Function SendWithFallbackAsync(msg As MailMessage) As Task

        ' Order matters: first port 587 with SSL enabled, then 465 with SSL, and only then 587 in
        ' plain mode, so the login is never sent in clear text while an encrypted option works.
        Dim options As SmtpOption() = {
            New SmtpOption(SmtpPort, True),
            New SmtpOption(465, True),
            New SmtpOption(SmtpPort, False)
        }

        Dim lastError As Exception = Nothing
        For Each [option] In options
            Try
                Using smtp As New SmtpClient(SmtpServer, [option].Port)
                    ' The same account is used for login, the From address and the Bcc copy.
                    smtp.Credentials = New NetworkCredential(SmtpUser, SmtpPass)
                    smtp.EnableSsl = [option].EnableSsl
                    smtp.DeliveryMethod = SmtpDeliveryMethod.Network
                    smtp.Timeout = 15000
                    Await smtp.SendMailAsync(msg)
                End Using
                Return
            Catch ex As Exception
                lastError = ex
            End Try
        Next

        If lastError IsNot Nothing Then Throw lastError
        Throw New InvalidOperationException("SMTP göndərişi alınmadı.")
    End Function

    ''' <summary>
    ''' Loads and validates the settings, which may throw, and passes on only the address list. The
    ''' sender name is always the fixed display name.
    ''' </summary>
    Public Shared Async Function SendReportAsync(subject As String, body As String, attachmentPaths As IEnumerable(Of String)) As Task(Of ReportEmailResult)
        Dim settings = LoadSettings()
        Return Await SendReportAsync(settings.EmailList, subject, body, attachmentPaths, SmtpDisplayName)
    End Function

    Public Shared Async Function SendReportAsync(recipients As IEnumerable(Of String), subject As String, body As String, attachmentPaths As IEnumerable(Of String)) As Task(Of ReportEmailResult)
        Return Await SendReportAsync(recipients, subject, body, attachmentPaths, SmtpDisplayName)
    End Function

    Private Shared Async Function SendReportAsync(recipients As IEnumerable(Of String), subject As String, body As String, attachmentPaths As IEnumerable(Of String), senderDisplayName As String) As Task(Of ReportEmailResult)
        Dim toList = Normalize(recipients)
        ValidateRecipients(toList)

        ' Null, blank and nonexistent paths are dropped silently, so a report is sent as long as
        ' at least one file exists.
        Dim files = If(attachmentPaths, Enumerable.Empty(Of String)()).
                    Where(Function(p) Not String.IsNullOrWhiteSpace(p) AndAlso File.Exists(p)).
                    ToList()

        ' Throws before any connection is made, so no empty message is ever sent.
        If files.Count = 0 Then
            Throw New InvalidOperationException("Göndəriləcək hesabat faylı tapılmadı.")
        End If

        PrepareTls()

        Dim result As New ReportEmailResult()
        If String.IsNullOrWhiteSpace(senderDisplayName) Then senderDisplayName = SmtpDisplayName

        ' Each recipient gets a separate message, so recipients never see each other. One failure
        ' is counted and the loop continues with the next address.
        For Each recipient In toList
            Try
                ' Disposing the message also disposes its attachments, so the files are reopened
                ' for every recipient.
                Using msg As New MailMessage()
                    msg.From = New MailAddress(SmtpUser, senderDisplayName)
                    msg.To.Add(recipient)
                    ' Every message sends a hidden copy to the sending account.
                    msg.Bcc.Add(SmtpUser)
                    msg.Subject = subject
                    msg.Body = body
                    msg.IsBodyHtml = True
                    msg.Priority = MailPriority.High

                    For Each filePath In files
                        msg.Attachments.Add(New Attachment(filePath))
                    Next

                    Await SendWithFallbackAsync(msg)
                    result.SentCount += 1
                    result.Details.Add("OK: " & recipient)
                End Using
            Catch ex As Exception
                result.FailedCount += 1
                result.Details.Add("Xəta: " & recipient & " - " & ex.Message)
            End Try
        Next

        ' A partial failure returns normally. For example, with three recipients and one failure,
        ' the result is Sent 2 and Failed 1. If all three fail, the joined details are thrown
        ' instead.
        If result.SentCount = 0 AndAlso result.FailedCount > 0 Then
            Throw New InvalidOperationException(String.Join(Environment.NewLine, result.Details))
        End If

        Return result
    End Function

End Class

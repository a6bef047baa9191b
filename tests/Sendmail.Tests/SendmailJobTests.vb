' Exercises MailAgent's settings round trip and validation, the day report sent to a local SMTP
' server, the Sendmail.exe /auto run, and the settings window opened from Senemail. xUnit creates
' a fresh class instance for each test. The field initializers therefore snapshot the machine-wide
' settings file before each test, and Dispose restores or deletes it afterwards. The report and
' /auto tests need ReportDatabase.Prepare first, for the connection file and today's movements.
' They also need an SmtpSink listening while mail is sent, whose Messages then show what arrived.
Imports System.Globalization
Imports System.Windows.Forms
Imports Sendmail

''' <summary>
''' The mailer's settings, its day report, the /auto run and the settings window. The settings file
''' lives where MailAgent keeps it (machine-wide); each test puts back whatever was there before.
''' </summary>
Public Class SendmailJobTests
    Implements IDisposable

    ''' <summary>
    ''' A MailAgent is created here only to learn where the settings file lives. The next field
    ''' reads that file before any test writes it.
    ''' </summary>
    Private ReadOnly settingsPath As String = New MailAgent().SettingsPath
    ''' <summary>
    ''' Nothing here stands for "no file existed". In that case Dispose deletes the file the test
    ''' created rather than writing an empty one back.
    ''' </summary>
    Private ReadOnly savedSettings As String = If(File.Exists(settingsPath), File.ReadAllText(settingsPath), Nothing)

    Public Sub Dispose() Implements IDisposable.Dispose
        If savedSettings Is Nothing Then File.Delete(settingsPath) Else File.WriteAllText(settingsPath, savedSettings)
    End Sub

    ''' <summary>
    ''' Only names and addresses are set, through ParseList and Save; the other settings keep
    ''' whatever a new MailAgent starts with. This is used before starting a process or form that
    ''' loads the file on its own.
    ''' </summary>
    Private Shared Sub SaveSettings(names As String, emails As String)
        Dim agent As New MailAgent()
        agent.DisplayNames = agent.ParseList(names)
        agent.EmailList = agent.ParseList(emails)
        agent.Save()
    End Sub

    <Fact>
    Public Sub Settings_are_saved_and_read_back_and_a_name_address_mismatch_is_refused()
        Dim agent As New MailAgent()
        agent.DisplayNames = agent.ParseList("Mağaza 1, Mağaza 2")
        agent.EmailList = agent.ParseList("magaza1@domain.az, magaza2@domain.az")
        agent.AutoEnabled = True
        agent.DailyTime = "21:45"
        agent.SendMode = "Hər 3 saat"
        ' Two names with two addresses pass. The same settings with a single address are refused
        ' further down.
        Assert.True(agent.Validate().OK)
        agent.Save()

        ' A second agent loads the file, so the asserts check what Save wrote rather than the
        ' first agent's memory.
        Dim reread As New MailAgent()
        reread.Load()
        Assert.Equal({"Mağaza 1", "Mağaza 2"}, reread.DisplayNames)
        Assert.Equal({"magaza1@domain.az", "magaza2@domain.az"}, reread.EmailList)
        Assert.True(reread.AutoEnabled)
        Assert.Equal("21:45", reread.DailyTime)
        Assert.Equal("Hər 3 saat", reread.SendMode)

        ' Two display names now stand against one address, which is the mismatch Validate refuses.
        reread.EmailList = reread.ParseList("magaza1@domain.az")
        Dim refused = reread.Validate()
        Assert.False(refused.OK)
        Assert.StartsWith("Uyğunsuzluq", refused.Msg)
    End Sub

    <Fact>
    Public Sub Day_report_is_built_from_the_database_and_received_by_the_mail_server()
        ReportDatabase.Prepare()
        Dim culture = CultureInfo.CurrentCulture
        ' The invariant culture makes amounts come out with a dot, as in 150.00 and 87.50, which
        ' the asserts match literally. The Finally puts the caller's culture back.
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Try
            Using sink As New SmtpSink()
                Dim agent As New MailAgent()
                agent.DisplayNames = agent.ParseList("Test Mağaza")
                agent.EmailList = agent.ParseList("hesabat@magaza.test")
                ' One recipient address, so exactly one sent message is counted.
                Assert.Equal(1, agent.SendTests())

                Dim mail = Assert.Single(sink.Messages())
                Assert.Contains("hesabat@magaza.test", mail)
                ' Sales section: 150 sold, 20 returned, 130 net; cash drawer 100 in less 12.50 out.
                Assert.Contains("<tr><td>Ümumi Satış</td><td>150.00</td></tr>", mail)
                Assert.Contains("<tr><td><b>Yekun Satış</b></td><td><b>130.00</b></td></tr>", mail)
                ' 87.50 is the 100 paid in cash less the 12.50 cash expense. The 30 paid by card
                ' and yesterday's cash payment of 40 stay out of it.
                Assert.Contains("<tr class='total'><td><b>Kassa Nağd</b></td><td><b>87.50</b></td></tr>", mail)
                ' Other expenses section: the one utilities expense of the day.
                Assert.Contains("<td>Komunal Xərclər</td><td>işıq pulu</td><td>12.50</td></tr>", mail)
            End Using
        Finally
            CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub Auto_sends_the_report_once_and_exits()
        ReportDatabase.Prepare()
        SaveSettings("Mağaza Auto", "auto@magaza.test")
        Using sink As New SmtpSink()
            ' The program runs in its own process and loads the settings SaveSettings just wrote,
            ' so the sink must already be listening.
            Using program = Process.Start(New ProcessStartInfo("mono", "Sendmail.exe /auto") With {.UseShellExecute = False})
                ' The wait is at most 300000 ms, five minutes. Exit code 0 plus a single received
                ' message show it sent once and stopped.
                Assert.True(program.WaitForExit(300000), "Sendmail /auto did not exit.")
                Assert.Equal(0, program.ExitCode)
            End Using
            Dim mail = Assert.Single(sink.Messages())
            Assert.Contains("auto@magaza.test", mail)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_form_opens_from_Senemail_with_the_saved_settings()
        SaveSettings("Mağaza Form", "form@magaza.test")
        Dim shownNames As String = Nothing
        Dim shownMails As String = Nothing
        Dim ticks = 0
        ' This is a Windows Forms timer, so its ticks run on this thread, and only while a message
        ' loop is pumping.
        Using owner As New Senemail(), poll As New Timer() With {.Interval = 200}
            AddHandler poll.Tick, Sub()
                                      ticks += 1
                                      Dim settings = Application.OpenForms.OfType(Of mailsettings)().FirstOrDefault()
                                      ' Until the window is visible each tick returns early. After
                                      ' 150 ticks of 200 ms, about 30 seconds, the poll gives up
                                      ' and the shown values stay Nothing, so the asserts fail
                                      ' instead of the test hanging.
                                      If settings Is Nothing OrElse Not settings.Visible Then
                                          If ticks < 150 Then Return
                                      Else
                                          ' The text boxes are found by control name anywhere
                                          ' under the window, searching recursively.
                                          shownNames = settings.Controls.Find("txtheader", True)(0).Text
                                          shownMails = settings.Controls.Find("txtmail", True)(0).Text
                                      End If
                                      ' Stopping first keeps a later tick from reading the window
                                      ' again; closing it then ends the settings display.
                                      poll.Stop()
                                      settings?.Close()
                                  End Sub
            owner.Show()
            poll.Start()
            DirectCast(owner.Controls.Find("btnsettings", True)(0), Button).PerformClick()
        End Using
        Assert.Equal("Mağaza Form", shownNames)
        Assert.Equal("form@magaza.test", shownMails)
    End Sub
End Class

Partial Public Class mailsettings
    Inherits System.Windows.Forms.Form

    ' Bizim arxa plan motoru
    Private Agent As New MailAgent()

    ''' <summary>
    ''' Loads the mail agent's stored settings into the controls, copies edited values back into it,
    ''' and hands save, test and log-folder actions to it. One MailAgent field holds every setting,
    ''' so the UI values must be copied into it before Validate, Save, ApplyScheduler or SendTests
    ''' read them. With the /auto argument the window stays invisible, sends once and exits without
    ''' filling any control. An unreadable daily time keeps the picker's default; any other exception
    ''' while filling the controls is reported in a warning.
    ''' </summary>
    Private Sub mailsettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The argument match ignores case, so /AUTO also starts the silent run; Return keeps
            ' Load from filling a form that is closing.
            If Environment.GetCommandLineArgs().Any(Function(a) a.Equals("/auto", StringComparison.OrdinalIgnoreCase)) Then
                ' Turning ShowInTaskbar off recreates the window, which raises Load once more; that
                ' inner Load finds it already off and leaves the one send to this run.
                If Not Me.ShowInTaskbar Then Return
                Me.Opacity = 0
                Me.ShowInTaskbar = False
                Agent.Load()
                Agent.SendAuto()
                Application.Exit()
                Return
            End If
            ' 1) Mövcud ayarları yüklə
            Agent.Load()

            ' CMB reset
            If Not String.IsNullOrWhiteSpace(Agent.SendMode) AndAlso
               cmbPeriod.Items.Contains(Agent.SendMode) Then
                ' Only an exact match with one of the list texts is restored; an empty or unknown
                ' mode falls back to the first item, the once-a-day entry.
                cmbPeriod.SelectedItem = Agent.SendMode
            Else
                cmbPeriod.SelectedIndex = 0 ' "Gündə 1 dəfə"
            End If

            ' Dt panelin görünürlüyü
            If cmbPeriod.SelectedItem IsNot Nothing AndAlso
               cmbPeriod.SelectedItem.ToString() = "Gündə 1 dəfə" Then
                ' Gündə 1 dəfə göndərərkən saat göstər
                lblSendTime.Visible = True
                dtSendTime.Visible = True
            Else
                ' Hər 2,3,4,5,6 saatda göndərərkən saat göstərməyə ehtiyac yoxdur
                lblSendTime.Visible = False
                dtSendTime.Visible = False
            End If

            ' E-poçt daxil edilir
            txtheader.Text = String.Join(",", Agent.DisplayNames)
            ' Both lists are shown comma-joined, so ParseList can split the edited text back into
            ' lists on save or test.
            txtmail.Text = String.Join(",", Agent.EmailList)

            dtSendTime.Format = DateTimePickerFormat.Time
            dtSendTime.ShowUpDown = True

            ' DailyTime is a time-of-day string: 09:30 parses to 9 h 30 min and becomes today at
            ' 09:30. If it cannot be parsed, the picker keeps its current value.
            Dim ts As TimeSpan
            If TimeSpan.TryParse(Agent.DailyTime, ts) Then
                dtSendTime.Value = DateTime.Today.Add(ts)
            End If

            autocheckbox.Checked = Agent.AutoEnabled

        Catch ex As Exception
            ' Ayarlar tam yüklənmədi; istifadəçiyə xəbər verilir
            MessageBox.Show("Ayarlar yüklənə bilmədi: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the controls into the agent, validates, writes the file and then rebuilds the
    ''' schedule; each early Return leaves the stored file unchanged.
    ''' </summary>
    Private Sub btnsavesettings_Click(sender As Object, e As EventArgs) Handles btnsavesettings.Click
        Try
            ' UI-dan oxu + yoxla
            If String.IsNullOrWhiteSpace(txtheader.Text) Then
                MessageBox.Show("Zəhmət olmasa görünən ad(lar)ı yazın.", "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            If String.IsNullOrWhiteSpace(txtmail.Text) Then
                MessageBox.Show("Zəhmət olmasa e-poçt ünvan(lar)ını yazın.", "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' UI -> Agent
            Agent.DisplayNames = Agent.ParseList(txtheader.Text)
            Agent.EmailList = Agent.ParseList(txtmail.Text)
            Agent.AutoEnabled = autocheckbox.Checked
            ' Stored in 24-hour form, so 2:05 PM becomes 14:05, the shape Load parses back.
            Agent.DailyTime = dtSendTime.Value.ToString("HH:mm")

            If cmbPeriod.SelectedItem IsNot Nothing Then
                Agent.SendMode = cmbPeriod.SelectedItem.ToString()
            Else
                Agent.SendMode = "Gündə 1 dəfə"
            End If

            ' Item1 is the pass flag and Item2 the message shown when it fails.
            Dim v = Agent.Validate()
            If Not v.Item1 Then
                MessageBox.Show(v.Item2, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' 1) Fayla yaz
            Agent.Save()

            ' 2) Task Scheduler yenilə
            Try
                ' Caught separately so a scheduler error only warns, because the settings are
                ' already written and the success message below still appears.
                Agent.ApplyScheduler()
            Catch ex As Exception
                MessageBox.Show("Cədvəl qurularkən xəta: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try


            Dim enabledText As String
            If Agent.AutoEnabled Then
                ' Once-a-day reports the clock time, e.g. (14:05); the hourly modes report their
                ' period text instead.
                If Agent.SendMode = "Gündə 1 dəfə" Then
                    enabledText = "Planlı göndəriş aktiv (" & Agent.DailyTime & ")."
                Else
                    enabledText = "Planlı göndəriş aktiv (" & Agent.SendMode & ")."
                End If
            Else
                enabledText = "Planlı göndəriş söndürüldü."
            End If

            MessageBox.Show(
    "Ayarlar yadda saxlanıldı ✅" & vbCrLf & enabledText,
    "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show("Xəta: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Tests with the names and addresses currently typed, without saving them; period, time and
    ''' the on/off switch stay as last loaded or set.
    ''' </summary>
    Private Sub Btnsendtest_Click(sender As Object, e As EventArgs) Handles Btnsendtest.Click
        Try
            Agent.DisplayNames = Agent.ParseList(txtheader.Text)
            Agent.EmailList = Agent.ParseList(txtmail.Text)

            Dim v = Agent.Validate()
            If Not v.Item1 Then
                MessageBox.Show(v.Item2, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim sent As Integer = Agent.SendTests()
            MessageBox.Show(sent & " ədəd test e-poçtu göndərildi ✅", "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Test e-poçtu göndərilmədi. Xəta: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim logAgent As New MailAgent()
            Dim baseDir As String
            ' Uses the machine-wide agent folder's Logs when that folder exists, otherwise the
            ' per-user one; Explorer opens only an existing Logs directory.
            Dim agentDir = IO.Path.Combine(
        Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
        "SelviRoMailAgent")
            If IO.Directory.Exists(agentDir) Then
                baseDir = IO.Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
            "SelviRoMailAgent", "Logs")
            Else
                baseDir = IO.Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
            "SelviRoMailAgent", "Logs")
            End If

            If Not IO.Directory.Exists(baseDir) Then
                MessageBox.Show("Log qovluğu tapılmadı.", "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            Process.Start("explorer.exe", baseDir)
        Catch ex As Exception
            MessageBox.Show("Log açıla bilmədi: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub


    ''' <summary>
    ''' Shows the time picker and its label only for the once-a-day entry, the same rule Load
    ''' applies.
    ''' </summary>
    Private Sub cmbPeriod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPeriod.SelectedIndexChanged
        If cmbPeriod.SelectedItem IsNot Nothing AndAlso
           cmbPeriod.SelectedItem.ToString() = "Gündə 1 dəfə" Then

            lblSendTime.Visible = True
            dtSendTime.Visible = True
        Else
            lblSendTime.Visible = False
            dtSendTime.Visible = False
        End If
    End Sub
End Class

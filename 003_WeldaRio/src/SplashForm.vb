Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Foundation.Runtime
Public Class SplashForm

    ''' <summary>
    ''' Rebuilt by LoadConfiguredConnection from the stored connection string. InitializeAsync then
    ''' reads it to decide whether the demo path applies.
    ''' </summary>
    Private conStringBuilder As New SqlConnectionStringBuilder
    Private ReadOnly ConnectionStringFilePath As String = "C:\Miterodb\miterodata.txt"
    ''' <summary>
    ''' One client is shared by every splash instance, so repeated probes reuse it. Its 5000 ms
    ''' timeout matches the per-attempt cancellation token in
    ''' CheckInternetConnectionWithoutTimeoutAsync.
    ''' </summary>
    Private Shared ReadOnly SharedHttp As New HttpClient() With {.Timeout = TimeSpan.FromMilliseconds(5000)}
    ''' <summary>
    ''' Holds the status text without the percentage, so each Timer1 tick can re-append the current
    ''' value.
    ''' </summary>
    Private baseMessage As String = ""
    ''' <summary>
    ''' Stays False until SplashForm_Shown starts the counter. It gates Timer1_Tick and decides
    ''' whether SetStatusMessage adds a percentage.
    ''' </summary>
    Private percentActive As Boolean = False
    Private progress As Integer = 0
    ''' <summary>
    ''' Set once yoxlama finishes. It switches Timer1_Tick from the slow crawl capped at 95 to the
    ''' 3-per-tick finish.
    ''' </summary>
    Private postPhaseDone As Boolean = False
    ''' <summary>
    ''' Created in ConfigureSplashVisuals; the Nothing checks cover calls made before that point.
    ''' </summary>
    Private ProgressIndicator As SplashProgressBar
    Private SplashVisualsConfigured As Boolean
    ' Loading text fade animation timer
    ' Interval 30ms, alpha ranges from 90 (dim) to 255 (bold)
    Private ReadOnly FadeTimer As New System.Windows.Forms.Timer() With {.Interval = 30}
    Private fadeAlpha As Integer = 255
    ''' <summary>
    ''' Starting at -4 makes the pulse dim first. Going from 255 to 90 takes 42 ticks, about 1.26 s
    ''' at 30 ms.
    ''' </summary>
    Private fadeDirection As Integer = -4
    Public Sub New()

        ' Bu çağırış Windows Form Designer üçün tələb olunur.
        InitializeComponent()
        ' Must follow InitializeComponent, because it swaps the designer panel for a fill-docked
        ' surface and creates ProgressIndicator. SetStatusMessage below then pushes the initial
        ' state to that bar.
        ConfigureSplashVisuals()
        ' Splash form properties
        Me.Text = "SelviRo"
        SetStatusMessage("Yüklənir")
        ' At 60 ms per tick, the counter needs 95 ticks (about 5.7 s) to reach its 95 cap before
        ' the post phase ends.
        Timer1.Interval = 60
        AddHandler FadeTimer.Tick, AddressOf FadeTimer_Tick
        FadeTimer.Start()
    End Sub
    ''' <summary>
    ''' Bounces the alpha between 90 and 255 in steps of 4, clamping at either end and reversing
    ''' direction. Only the progress bar's PulseAlpha receives it.
    ''' </summary>
    Private Sub FadeTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        fadeAlpha += fadeDirection
        If fadeAlpha <= 90 Then
            fadeAlpha = 90
            fadeDirection = 4
        ElseIf fadeAlpha >= 255 Then
            fadeAlpha = 255
            fadeDirection = -4
        End If
        If ProgressIndicator IsNot Nothing Then ProgressIndicator.PulseAlpha = fadeAlpha
    End Sub
    Private Sub SplashForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Layout errors are swallowed so loading continues.
            CenterFlowLayoutPanel()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs the action on a new STA background thread and exposes its end as a Task. A thrown
    ''' exception is stored in the task, so Await rethrows it to the caller. Being a background
    ''' thread, it does not keep the process alive on exit.
    ''' </summary>
    Private Function RunStaAsync(ByVal action As Action) As Task
        Dim tcs As New TaskCompletionSource(Of Boolean)()
        Dim th As New Thread(Sub()
                                 Try
                                     action()
                                     tcs.TrySetResult(True)
                                 Catch ex As Exception
                                     tcs.TrySetException(ex)
                                 End Try
                             End Sub)
        th.IsBackground = True
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
        Return tcs.Task
    End Function
    Private Sub LoadConfiguredConnection()
        ' First-run initialization may create a demo connection; the status text reports that
        ' before the stored string is parsed.
        If DbConnectionStore.InitializeConnectionForStartup() Then SetStatusMessage("İlk quraşdırma: demo bağlantısı hazırlandı")
        conStringBuilder = New SqlConnectionStringBuilder(DbConnectionStore.ReadConnectionString(ConnectionStringFilePath, False))
    End Sub

    Private Sub CenterFlowLayoutPanel()
        ' After ConfigureSplashVisuals the panel is fill-docked, so only the inner controls need
        ' positioning.
        If Panel1.Dock = DockStyle.Fill Then
            LayoutSplashControls()
            Return
        End If

        Dim panelWidth As Integer = Panel1.Width
        Dim panelHeight As Integer = Panel1.Height
        ' "/" yields a Double that is rounded on assignment. For example, client height 644 minus
        ' panel height 285 gives 179.5, which rounds to 180.
        Dim centerX As Integer = (Me.ClientSize.Width - panelWidth) / 2
        Dim centerY As Integer = (Me.ClientSize.Height - panelHeight) / 2
        Panel1.Location = New Point(centerX, centerY)
    End Sub

    ' Set label text, with the current percentage while loading
    Private Sub SetStatusMessage(ByVal message As String)
        ' Stored without the percentage, so later ticks can rebuild the label text.
        baseMessage = message
        If percentActive Then
            yuklenirlabel.Text = String.Format("{0} {1}%", baseMessage, progress)
        Else
            yuklenirlabel.Text = baseMessage
        End If

        If ProgressIndicator IsNot Nothing Then
            ProgressIndicator.IsActive = percentActive
            ProgressIndicator.Value = progress
        End If
    End Sub

    ' Advances the percentage (by 1 up to 95, then by 3 up to 100 after the post phase)
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If Not percentActive Then Exit Sub
        ' Static, so the hand-off guard persists across ticks and the login form is shown only
        ' once.
        Static yon As Boolean = False

        ' Example: the counter sits at 95 until the post phase ends, then goes 98, then 101, which
        ' is clamped to 100. If the post phase ends at 40, it climbs 3 per tick from there.
        If Not postPhaseDone Then
            If progress < 95 Then progress += 1
        Else
            If progress < 100 Then progress += 3
        End If
        If progress > 100 Then progress = 100

        yuklenirlabel.Text = String.Format("{0} {1}%", baseMessage, progress)
        If ProgressIndicator IsNot Nothing Then
            ProgressIndicator.IsActive = True
            ProgressIndicator.Value = progress
        End If

        ' Stops both timers and hides the splash rather than closing it. Hiding keeps this form's
        ' timers and state intact while giris is shown.
        If postPhaseDone AndAlso progress >= 100 AndAlso Not yon Then
            yon = True
            Timer1.Stop()
            FadeTimer.Stop()
            giris.Show()
            Me.Hide()
        End If
    End Sub
    Private Sub ConfigureSplashVisuals()
        If SplashVisualsConfigured Then Return
        SplashVisualsConfigured = True

        ' The logo and label are detached before the old panel is disposed, so they survive and
        ' can be re-parented.
        Dim oldSurface As Panel = Panel1
        oldSurface.Controls.Remove(PictureBox1)
        oldSurface.Controls.Remove(yuklenirlabel)
        Me.Controls.Remove(oldSurface)

        Panel1 = New SplashSurfacePanel() With {
            .Name = "Panel1",
            .Dock = DockStyle.Fill,
            .TabIndex = 0
        }
        ProgressIndicator = New SplashProgressBar() With {
            .Name = "ProgressIndicator",
            .IsActive = False,
            .Value = 0
        }

        PictureBox1.BackColor = Color.Transparent
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox1.Anchor = AnchorStyles.None

        yuklenirlabel.AutoSizeMode = LabelAutoSizeMode.None
        yuklenirlabel.Appearance.BackColor = Color.Transparent
        yuklenirlabel.Appearance.Font = New Font("Segoe UI", 10.5!, FontStyle.Bold)
        yuklenirlabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        yuklenirlabel.Appearance.Options.UseBackColor = True
        yuklenirlabel.Appearance.Options.UseFont = True
        yuklenirlabel.Appearance.Options.UseForeColor = True
        yuklenirlabel.Appearance.Options.UseTextOptions = True
        yuklenirlabel.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        yuklenirlabel.Appearance.TextOptions.VAlignment = VertAlignment.Center

        Panel1.Controls.Add(PictureBox1)
        Panel1.Controls.Add(yuklenirlabel)
        Panel1.Controls.Add(ProgressIndicator)
        Me.Controls.Add(Panel1)
        Panel1.BringToFront()
        ' Disposed only after its children were moved; disposing a control also disposes the
        ' controls it still contains.
        oldSurface.Dispose()
        LayoutSplashControls()
    End Sub
    Private Sub LayoutSplashControls()
        ' Skips layout while the surface has no size yet, such as during construction or while
        ' minimized.
        If Panel1 Is Nothing OrElse ProgressIndicator Is Nothing OrElse Panel1.ClientSize.Width <= 0 OrElse Panel1.ClientSize.Height <= 0 Then Return

        Dim surfaceWidth As Integer = Panel1.ClientSize.Width
        Dim surfaceHeight As Integer = Panel1.ClientSize.Height
        ' Example on a 1920x1080 surface: logo width is 595 clamped to 430, logo height is 120,
        ' logo top is 351. The bar width is 653 clamped to 420, status top is min(1038, 837) =
        ' 837, and the label sits 48 px above, at 789.
        Dim logoWidth As Integer = Math.Min(430, Math.Max(320, CInt(surfaceWidth * 0.31)))
        Dim logoHeight As Integer = Math.Max(100, CInt(logoWidth * 0.28))
        Dim logoTop As Integer = Math.Max(70, CInt(surfaceHeight * 0.325))
        Dim barWidth As Integer = Math.Min(420, Math.Max(280, CInt(surfaceWidth * 0.34)))
        Dim statusTop As Integer = Math.Min(surfaceHeight - 42, CInt(surfaceHeight * 0.775))
        Dim centerX As Integer = surfaceWidth \ 2

        PictureBox1.SetBounds(centerX - logoWidth \ 2, logoTop, logoWidth, logoHeight)
        yuklenirlabel.SetBounds(centerX - barWidth \ 2, statusTop - 48, barWidth, 30)
        ProgressIndicator.SetBounds(centerX - barWidth \ 2, statusTop, barWidth, 12)

        ' Brings the logo, label and bar in front of the surface, so its own painting never covers
        ' them.
        PictureBox1.BringToFront()
        yuklenirlabel.BringToFront()
        ProgressIndicator.BringToFront()
    End Sub
    Private Sub SplashForm_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        LayoutSplashControls()
    End Sub
    ''' <summary>
    ''' Tries each probe in order and returns True on the first success status. A non-success
    ''' response, an exception, or the 4 s delay winning the race moves on to the next probe. The
    ''' worst case is therefore about 12 s before returning False.
    ''' </summary>
    Private Async Function CheckInternetConnectionWithoutTimeoutAsync() As Task(Of Boolean)

        Dim urls As String() = {
            "http://clients3.google.com/generate_204",
            "http://www.gstatic.com/generate_204",
            "http://www.msftconnecttest.com/connecttest.txt"
        }

        For Each url As String In urls

            Try

                Using cts As New CancellationTokenSource(5000)

                    Dim requestTask = SharedHttp.GetAsync(url, cts.Token)

                    Dim winner = Await Task.WhenAny(requestTask, Task.Delay(4000, cts.Token))

                    If winner Is requestTask Then

                        Dim response = Await requestTask

                        If response.IsSuccessStatusCode Then Return True

                    End If

                End Using

            Catch

            End Try

        Next

        Return False

    End Function

    Private Async Function InitializeAsync() As Task
        Dim baseStartTime As DateTime = DateTime.Now

        ' The demo connection returns early, skipping the snapshot load, the credential step and
        ' the minimum wait.
        If DemoEnvironment.IsDemoConnectionString(conStringBuilder.ConnectionString) Then
            SetStatusMessage("Demo baza ilə bağlantı qurulur")
            Return
        End If

        Try
            ' Every failure inside the snapshot load or credential registration is swallowed, so
            ' startup always reaches the timing step.
            Await RunStaAsync(Sub()
                                  Try
                                      Dim snapshot As RuntimePacket = NodeVault.LoadSnapshot()
                                      Dim u As String = Nothing
                                      Dim p As String = Nothing
                                      If ConfigHelper.TryGetCredentials(u, p) Then
                                          Dim req = New ConnectRequest With {.UserName = u, .Password = p}
                                          register.yoxlasave(req)
                                      End If
                                  Catch
                                  End Try
                              End Sub)
        Catch
        End Try

        ' Guarantees at least 1 s for this phase, so the progress bar does not jump straight to
        ' the finish.
        Await EnsureMinimumAndMaximumExecutionTime(baseStartTime, 1, 2)
    End Function

    Private Async Function yoxlama() As Task
        Try
            ' When offline, InitializeAsync is skipped entirely and the post phase ends at once.
            If Await CheckInternetConnectionWithoutTimeoutAsync() Then

                Await InitializeAsync()
            End If

        Catch
        End Try
    End Function
    ''' <summary>
    ''' Order matters: layout, connection settings and the database guard come first. Only then does
    ''' the percentage counter start, so the database guard runs before any percentage appears. A
    ''' DatabaseConnectionException goes straight to the login form; any other failure leaves the
    ''' splash showing an error message.
    ''' </summary>
    Private Async Sub SplashForm_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown

        ' Yield so the form can render its first frame
        Await Task.Yield()

        Try
            CenterFlowLayoutPanel()
            LoadConfiguredConnection()

            Await DbInternetGuard.StartFromSplashAsync(Me.ConnectionStringFilePath)

            ' Start label text and percentage increment
            percentActive = True
            progress = 0
            SetStatusMessage("Yüklənir")
            ' Start the percentage timer only at splash start
            Timer1.Start()

            ' Check the connection and run the post checks
            Await yoxlama()

            ' Lets Timer1_Tick finish at 100 and hand over to the login form.
            postPhaseDone = True

        Catch ex As DatabaseConnectionException
            Timer1.Stop()
            FadeTimer.Stop()
            giris.Show()
            Me.Hide()
        Catch ex As Exception

            SetStatusMessage("Başlanğıc yoxlaması tamamlanmadı. Proqramı yenidən açın.")
        End Try
    End Sub

    ''' <summary>
    ''' Waits out whatever remains of the minimum, but never past the maximum. For example, with 0.3
    ''' s elapsed and limits of 1 and 2, it waits 0.7 s; with 2.5 s elapsed, it returns at once.
    ''' </summary>
    Private Async Function EnsureMinimumAndMaximumExecutionTime(ByVal startTime As DateTime, ByVal minimumSeconds As Integer, ByVal maximumSeconds As Integer) As Task
        Dim elapsed As TimeSpan = DateTime.Now - startTime
        Dim remaining As TimeSpan = TimeSpan.FromSeconds(minimumSeconds) - elapsed
        Dim maxAvailable As TimeSpan = TimeSpan.FromSeconds(maximumSeconds)
        If elapsed < maxAvailable AndAlso remaining > TimeSpan.Zero Then
            If elapsed + remaining > maxAvailable Then remaining = maxAvailable - elapsed
            Await Task.Delay(remaining)
        End If
    End Function
End Class

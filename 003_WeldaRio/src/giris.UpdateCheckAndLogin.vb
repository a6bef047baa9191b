' Runs three jobs for the login form: a short TCP reachability probe, a background update check
' through wyUpdate that is limited in how often it runs, and the two-stage login. giriscontrol
' matches the typed PIN against the user table, fills user and permission data, shows the
' signed-in bar items, then awaits LoginSelectedFiscalProviderAsync. loginol pings the register at
' the address in the current NbaayarBindingSource row and then sends a toLogin command. A returned
' access token goes into token and perakendesatis.token before getinfo and shiftstatus run.
' UpdateStatusCheckInProgress and LastUpdateStatusCheckUtc are shared between calls, so
' overlapping or too-frequent update checks are skipped.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Threading
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports Guna.UI.Animation
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraSplashScreen

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Private Async Function IsHostReachableAsync(host As String, Optional port As Integer = 443) As Task(Of Boolean)
        Try
            Using client As New Global.System.Net.Sockets.TcpClient()
                Dim connectionTask As Task = client.ConnectAsync(host, port)
                ' The connect races a 1.5 second delay. If the delay finishes first, or the
                ' connect completes without the client being connected, the result is False. Any
                ' exception is swallowed by the empty Catch, which also gives False.
                If Await Task.WhenAny(connectionTask, Task.Delay(1500)) Is connectionTask AndAlso client.Connected Then
                    Return True
                End If
            End Using
        Catch
        End Try

        Return False
    End Function

    Private Async Sub BeginWyUpdateStatusCheck(Optional force As Boolean = False)
        Dim probe = ResolveWyUpdateProbe()
        If probe Is Nothing Then
            SetUpdateStatus("Yeniləmə yoxlanmadı", "wyUpdate.exe və client.wyc tapılmadı.", False)
            Return
        End If

        ' The in-progress test comes after the probe lookup, so a missing wyUpdate setup is still
        ' reported while another check is running.
        If UpdateStatusCheckInProgress Then Return

        ' Without force, a check is skipped while the time since the last one is under
        ' UpdateStatusCheckInterval. Date.MinValue marks that no check has run yet, so the first
        ' call always proceeds.
        If Not force AndAlso LastUpdateStatusCheckUtc <> Date.MinValue AndAlso Date.UtcNow.Subtract(LastUpdateStatusCheckUtc) < UpdateStatusCheckInterval Then Return

        Try
            UpdateStatusCheckInProgress = True
            ' The timestamp is set before the work starts, so a check that throws still counts
            ' towards the interval.
            LastUpdateStatusCheckUtc = Date.UtcNow
            UpdateStatusWyUpdatePath = probe.ExecutablePath
            SetUpdateStatus("Yeniləmə yoxlanılır", "Yoxlanılır: " & probe.DisplayPath, False)

            ' The quick check runs on a thread-pool thread so the form stays responsive. Exit code
            ' 2 shows a clickable update notice, 0 shows up to date, and any other code shows the
            ' probe's message.
            Dim result As WyUpdateProbeResult = Await Task.Run(Function() RunWyUpdateQuickCheck(probe))
            ' The flag is cleared here on success and again in Catch, so a failed check does not
            ' block later ones.
            UpdateStatusCheckInProgress = False

            Select Case result.ExitCode
                Case 2
                    SetUpdateStatus("YENİLƏMƏ VAR", "Yeni versiya tapıldı. Yeniləməni başlatmaq üçün klikləyin.", True)
                Case 0
                    SetUpdateStatus("Ən son versiya", "Proqram ən son versiyadadır.", False)
                Case Else
                    SetUpdateStatus("Yeniləmə yoxlanmadı", result.Message, False)
            End Select
        Catch ex As Exception
            UpdateStatusCheckInProgress = False
            SetUpdateStatus("Yeniləmə yoxlanmadı", ex.Message, False)
        End Try
    End Sub

    Private Async Sub giriscontrol()
        Try
            ' A stored database start-up error ends the login attempt silently.
            If Not String.IsNullOrWhiteSpace(_databaseInitializationErrorMessage) Then
                Return
            End If

            DbConnectionStore.ReadConnectionString(Nothing, False)

            If Not TableLayoutPanel1.Enabled Then Return

            Dim pin As String = Guna2TextBox1.Text.Trim()
            If pin = "" Then Return

            Dim tapildi As Integer
            ' FillBy returns the number of rows matched, and only exactly one match logs in. No
            ' match, or several users sharing the PIN, clears the box and refocuses it.
            tapildi = Me.IstifadecilerTableAdapter.FillBy(Setgiris.istifadeciler, pin)

            If tapildi = 1 Then
                BarStaticItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                If IstifadecilerBindingSource.Current IsNot Nothing Then
                    istifadeci = IstifadecilerBindingSource.Current("istifadeci").ToString
                    istifadeciid = IstifadecilerBindingSource.Current("id").ToString
                End If
                BarStaticItem2.Caption = istifadeci
                ApplyLicenseEntryVisibilityForAuthenticatedUser()
                Me.BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.lisensebarctaticitem.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Guna2TextBox1.Text = ""
                ' Permissions are filled for this user id before selahiyetyoxla runs.
                SelahiyetlerTableAdapter.FillBy(Setgiris.selahiyetler, istifadeciid)
                selahiyetyoxla()
                Await LoginSelectedFiscalProviderAsync()
                lisenziyakontrolayliq()
                PanelControl1.Show()
            Else
                Guna2TextBox1.Text = ""
                Guna2TextBox1.Focus()
            End If

        Catch ex As Exception
            CustomMessageError.Show("Giriş zamanı xəta baş verdi: " & ex.Message)
        End Try
    End Sub
    Public Async Function loginol() As Task
        ShowSplash("Kassa ilə əlaqə qurulur, lütfən gözləyin...")
        SetLabelLogin("Giriş olunur, lütfən gözləyin...")

        Dim ipAddress As String = NbaayarBindingSource.Current("ip")
        Dim portNumber As String = NbaayarBindingSource.Current("port")
        Dim userName As String = NbaayarBindingSource.Current("userad")
        Dim password As String = NbaayarBindingSource.Current("userpin")
        Dim CashregisterFactoryNumber As String = NbaayarBindingSource.Current("cashseri")

        Dim ping As New Ping()
        Try


            ' A reply without Success is thrown into the Catch just below, so it is handled the
            ' same way as an exception from Send itself.
            Dim reply As PingReply = ping.Send(ipAddress)

            If reply.Status <> IPStatus.Success Then
                Throw New Exception("Kassa ilə əlaqə yoxdur. IP: " & ipAddress)
            End If
        Catch ex As Exception
            ' This Try has no Finally, so the splash has to be closed here explicitly before
            ' leaving.
            CloseSplash()
            SetLabelLogin("Kassa ilə əlaqə yoxdur", System.Drawing.Color.Red)
            Buttonsales.Enabled = False
            CustomMessageError.Show("Kassa ilə əlaqə yoxdur.")
            Exit Function
        End Try


        SetLabelLogin("Giriş olunur, lütfən gözləyin...")
        If SplashScreenManager1 IsNot Nothing = True Then
            If SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Kassaya giriş olunur, lütfən gözləyin...")
            End If
        End If

        Try
            Dim loginCommand As New CashRegisterCommand(Of LoginParameters)("toLogin", ipAddress, portNumber, False)

            loginCommand.Data = New LoginParameters With {.CashregisterFactoryNumber = CashregisterFactoryNumber, .password = password, .username = userName}

            ' Timeout of 10 seconds
            Dim response = Await loginCommand.ExecuteAsync(Of LoginResponseData)(10)

            ' Only a non-null token counts as a login; a null token is thrown as a failure. On
            ' success, getinfo and then shiftstatus are awaited in order after the token is
            ' stored.
            If response.Data.AccessToken IsNot Nothing Then
                token = response.Data.AccessToken
                perakendesatis.token = token
                SetLabelLogin("Giriş uğurludur", System.Drawing.Color.Green)
                Buttonsales.Enabled = True
                Await getinfo()
                Await shiftstatus()
            Else

                Throw New Exception("Kassaya giriş uğursuz oldu.")
            End If


        Catch ex As Exception
            SetLabelLogin("Kassaya giriş uğursuz oldu.", System.Drawing.Color.Red)
            Buttonsales.Enabled = False
            Gunazethesabat.Enabled = False
            CustomMessageError.Show("Kassaya giriş zamanı xəta baş verdi: " & ex.Message & vbCrLf & "Xətanın səbəbini öyrənmək üçün log faylına baxın.")
            ' The Finally still closes the splash after this exit.
            Exit Function
        Finally
            CloseSplash()
            ' Close the splash screen
        End Try
    End Function
End Class

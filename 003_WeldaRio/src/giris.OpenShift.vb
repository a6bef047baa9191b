Imports Newtonsoft.Json
Imports DevExpress.XtraBars
Imports System.Net.Http
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Drawing.Imaging
Imports System.Net.NetworkInformation
Imports DevExpress.XtraEditors
Imports FastReport.Data
Imports DevExpress.XtraSplashScreen

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Private Async Sub ButtonOpenShift_Click_1(sender As Object, e As EventArgs) Handles ButtonOpenShift.Click
        ' The licence check runs before the form is disabled and the splash is shown, so an
        ' early exit here leaves the form usable and needs no cleanup.
        If kecerli = False Then
            Lisencemesage.Show("Lütfən Texniki Dəstəklə Əlaqə Yaradın")
            Exit Sub
        End If
        ' The form stays disabled for the whole awaited sequence so a second click cannot
        ' start another open while one is in progress; the Finally block turns it back on
        ' whatever the outcome.
        Me.Enabled = False
        Try
            ' The splash is opened before the terminal type is known, so every path, including
            ' the one with no type selected, depends on CloseSplash in the Finally block.
            ShowSplash("Növbənin vəziyyəti yoxlanılır...")

            ' The settings flags are tested in a fixed order and the first one that is True
            ' wins, so if both cashpos and datapay are set, only the cashpos path runs.
            If My.Settings.cashpos Then
                SetLabelLogin("Növbə açılır, lütfən gözləyin...", Color.Black, False)
                ' The splash label is written only when the manager exists and its form is
                ' visible, so the status text still reaches SetLabelLogin when no splash is
                ' shown.
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açılır, lütfən gözləyin...")
                    End If
                End If

                ' The address comes from whichever row is current in NbaayarBindingSource; a
                ' port that is not numeric makes CInt throw, and that lands in the Catch block
                ' with the failure label.
                Dim ip As String = NbaayarBindingSource.Current("ip")
                Dim port As String = NbaayarBindingSource.Current("port")

                ' Command yarat
                Dim cashRegisterCommand = New CashRegisterCommand(Of OpenShiftParameters)("openShift", ip, CInt(port), False) With {.Data = New OpenShiftParameters With {.AccessToken = token, .cashierName = IstifadecilerBindingSource.Current("istifadeci")}}

                ' Asinxron metodu çağır (10 saniyə timeout)
                Dim response = Await cashRegisterCommand.ExecuteAsync(Of OpenShiftResponseData)(10)

                ' Nəticəyə görə istifadəçiyə məlumat ver
                If response.Code = 0 Then
                    ' After a successful open, closing, sales and X report become available
                    ' and opening is blocked, so the shift cannot be opened twice from this
                    ' screen.
                    ButtonCloseShift.Enabled = True
                    ButtonOpenShift.Enabled = False
                    Buttonsales.Enabled = True
                    XReportbutton.Enabled = True
                    SetLabelLogin("Növbə açıqdır", Color.Green, False)
                    If SplashScreenManager1 IsNot Nothing Then
                        If SplashScreenManager1.IsSplashFormVisible Then
                            SplashScreenManager.Default.SetWaitFormDescription("Növbə açıqdır")
                        End If
                    End If

                Else
                    ' A non-zero response code is turned into an exception so it takes the
                    ' same Catch path as a timeout or a network error.
                    Throw New Exception(response.Message)
                End If
            ElseIf My.Settings.wizarpos Then

                ' The WizarPos, DataPay and Omnitech paths repeat the same steps: show a
                ' waiting label, await the terminal-specific open, then switch the buttons and
                ' show a green status; an exception from the awaited call skips the button
                ' changes.
                SetLabelLogin("Növbə açılır,lütfən gözləyin...", Color.Black, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açılır,lütfən gözləyin...")
                    End If
                End If

                ' Asinxron olaraq növbə açmağı başlat
                Await OpenShift_Wizarpos()

                ButtonCloseShift.Enabled = True
                ButtonOpenShift.Enabled = False
                Buttonsales.Enabled = True
                XReportbutton.Enabled = True
                SetLabelLogin("Növbə açıldı (WizarPos Sunmi)", Color.Green, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açıldı (WizarPos Sunmi)")
                    End If
                End If

            ElseIf My.Settings.datapay Then
                SetLabelLogin("Növbə açılır, DataPay lütfən gözləyin...", Color.Black, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açılır, DataPay lütfən gözləyin...")
                    End If
                End If
                ' This await must finish without throwing before any button changes, so a
                ' failed DataPay open leaves the buttons as they were.
                Await OpenShift_DataPay()
                ButtonCloseShift.Enabled = True
                ButtonOpenShift.Enabled = False
                Buttonsales.Enabled = True
                XReportbutton.Enabled = True
                SetLabelLogin("Növbə açıldı (DataPay)", Color.Green, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açıldı (DataPay)")
                    End If
                End If
            ElseIf My.Settings.omnitech Then
                SetLabelLogin("Növbə açılır, Omnitech lütfən gözləyin...", Color.Black, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açılır, Omnitech lütfən gözləyin...")
                    End If
                End If
                Await OpenShift_Omnitech()
                ButtonCloseShift.Enabled = True
                ButtonOpenShift.Enabled = False
                Buttonsales.Enabled = True
                XReportbutton.Enabled = True
                SetLabelLogin("Növbə açıldı (Omnitech)", Color.Green, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açıldı (Omnitech)")
                    End If
                End If
            ElseIf My.Settings.nba Then
                SetLabelLogin("Növbə açılır, NBA lütfən gözləyin...", Color.Black, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açılır, NBA lütfən gözləyin...")
                    End If
                End If
                Await OpenShift_Nba()
                SetLabelLogin("Növbə açıldı (NBA)", Color.Green, False)
                If SplashScreenManager1 IsNot Nothing Then
                    If SplashScreenManager1.IsSplashFormVisible Then
                        SplashScreenManager.Default.SetWaitFormDescription("Növbə açıldı (NBA)")
                    End If
                End If
            Else
                ' Exit Sub inside the Try still runs the Finally block, so the splash closes
                ' and the form is enabled again even though no terminal was contacted.
                CustomMessageError.Show("Heç bir POS tipi seçilməyib.")
                Exit Sub
            End If

            ' Terminal information is loaded only after a successful open, because any earlier
            ' exception jumps to Catch. cashpos falls through to getinfo, while the other types
            ' each call their own info method.
            If My.Settings.wizarpos Then
                Await KasInfo_Wizarpos()
            ElseIf My.Settings.datapay Then
                Await DataPayInfo()
            ElseIf My.Settings.omnitech Then
                Await OmnitechInfo()
            ElseIf My.Settings.nba Then
                Await NbaInfo()
            Else
                Await getinfo()
            End If
        Catch ex As Exception
            ' Failures from both the open step and the info step end here, and only the red
            ' status label is set; the exception text is not shown to the user.
            SetLabelLogin("Növbə açıla bilmədi", Color.Red, False)
        Finally
            ' CloseSplash runs on every path, including a success, a caught failure and the
            ' early exit when no terminal type is set.
            CloseSplash()
            Me.Enabled = True
        End Try
    End Sub
End Class

Imports System.IO.Ports
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports QRCoder
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm


    ''' <summary>
    ''' Drives a fiscal cash register from the login form: signing in, reading device and company
    ''' details, reflecting the shift state in the buttons, opening a shift, and sending a DataPay X
    ''' report. Login_Omnitech is the main path; it logs in, shares the access token, then calls
    ''' OmnitechInfo and omnitech_shiftstatus in that order, so the status line is added below the
    ''' device details. The register objects are created on first use by any method that finds them
    ''' Nothing. The shift state alone decides which of the open, close, X report and sales buttons
    ''' are enabled.
    ''' </summary>
    Public Async Function XReport_DataPay() As Task
        Try
            If dataPayRegister Is Nothing Then
                InitializeDataPayRegister()
            End If
            ' Any failure, including during initialization, goes to the log and a message box, and
            ' the login label keeps its previous text.
            Await dataPayRegister.XReportAsync()

            SetLabelLogin("DataPay X hesabatı göndərildi", Color.Green, False)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay X hesabatı alınmadı.")
            XtraMessageBox.Show("DataPay X hesabatı alınarkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Public Async Function Login_Omnitech() As Task
        ' Disabling the whole form blocks repeated clicks while the awaits run; Finally re-enables
        ' it on both success and failure.
        Me.Enabled = False
        Try
            If SplashScreenManager1 IsNot Nothing Then
                SplashScreenManager.ShowForm(Me, GetType(WaitForm3), True, True, False)
            End If
            ' The wait text is written only when the splash form is actually visible, so nothing
            ' touches WaitForm3 when SplashScreenManager1 is Nothing.
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Omnitech kassa ilə əlaqə qurulur, lütfən gözləyin...")

            End If
            LabelLogin.Text = "Omnitech kassa ilə əlaqə qurulur, lütfən gözləyin..."
            LabelLogin.ForeColor = Color.Black

            ' Unlike the other methods, login always rebuilds the register instead of reusing an
            ' existing one.
            InitializeOmnitechRegister()

            Dim response As OmnitechLoginResponse = Await omnitechRegister.LoginAsync()
            token = response.AccessToken

            ' The token is also stored on perakendesatis so that code outside this form can use
            ' the same session.
            perakendesatis.token = token

            LabelLogin.Text = "Omnitech giriş uğurludur"
            LabelLogin.ForeColor = Color.Green

            ' OmnitechInfo replaces the label text and the shift check then appends to it, so
            ' swapping these calls would lose the status line.
            Await OmnitechInfo()
            Await omnitech_shiftstatus()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Omnitech giriş uğursuz oldu.")
            LabelLogin.Text = "Omnitech kassa ilə əlaqə yoxdur"
            LabelLogin.ForeColor = Color.Red

            ' Any login failure disables every shift-dependent button and clears the version text.
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
            application_version.Text = ""
        Finally
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
                SplashScreenManager.CloseForm(False)
            End If
            Me.Enabled = True
        End Try
    End Function

    Public Async Function OmnitechInfo() As Task
        Try

            If omnitechRegister Is Nothing Then
                InitializeOmnitechRegister()
            End If

            Dim response As OmnitechInfoResponse = Await omnitechRegister.GetInfoAsync()

            ' The version label shows the model and state, for example "Omnitech: <model>
            ' <state>".
            application_version.Text = $"Omnitech: {response.CashRegisterModel} {response.State}"
            application_version.Show()

            Dim sb As New System.Text.StringBuilder()
            sb.AppendLine("Omnitech kassa məlumatları alındı:")
            sb.AppendLine("Şirkət adı: " & response.CompanyName)
            sb.AppendLine("Obyekt adı: " & response.ObjectName)
            sb.AppendLine("Ünvan: " & response.ObjectAddress)
            sb.AppendLine("VÖEN: " & response.CompanyTaxNumber)
            sb.AppendLine("Firmware: " & response.FirmwareVersion)
            LabelLogin.Text = sb.ToString()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Omnitech info oxunmadı.")
            ' If reading the details fails, the version label is hidden, and the shift check still
            ' runs afterwards.
            application_version.Hide()

        End Try
    End Function

    Public Async Function omnitech_shiftstatus() As Task
        Try
            If omnitechRegister Is Nothing Then
                InitializeOmnitechRegister()
            End If

            Dim response As OmnitechShiftStatusResponse = Await omnitechRegister.ShiftStatusAsync()

            ' A Nothing response is treated the same as a closed shift, so only the open button
            ' becomes available.
            If response IsNot Nothing AndAlso response.IsOpen Then
                ButtonOpenShift.Enabled = False
                ButtonCloseShift.Enabled = True
                XReportbutton.Enabled = True
                Buttonsales.Enabled = True

                LabelLogin.ForeColor = Color.Green
                LabelLogin.Text = LabelLogin.Text & Environment.NewLine & "Növbə açıqdır"
                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager.Default.SetWaitFormDescription("Omnitech növbəsi açıqdır")
                End If
            Else
                ButtonOpenShift.Enabled = True
                ButtonCloseShift.Enabled = False
                XReportbutton.Enabled = False
                Buttonsales.Enabled = False
                LabelLogin.ForeColor = Color.Red
                LabelLogin.Text = LabelLogin.Text & Environment.NewLine & "Növbə bağlıdır"
                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager.Default.SetWaitFormDescription("Omnitech növbəsi bağlıdır")
                End If
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Omnitech növbə statusu oxunmadı.")
            ' On failure the whole label is replaced, so any device details shown earlier are
            ' lost.
            LabelLogin.Text = "Omnitech kassa ilə əlaqə yoxdur"
            LabelLogin.ForeColor = Color.Red
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
        End Try
    End Function

    ''' <summary>
    ''' There is no Try here, so errors from login, status or opening reach the caller.
    ''' </summary>
    Public Async Function OpenShift_Omnitech() As Task
        If omnitechRegister Is Nothing Then
            InitializeOmnitechRegister()
        End If

        ' Login is ensured before any shift call.
        Await omnitechRegister.EnsureLoggedInAsync()

        Dim response As OmnitechShiftStatusResponse = Await omnitechRegister.ShiftStatusAsync()

        ' If the shift is already open, only the buttons and label are refreshed, and no second
        ' open request is sent.
        If response IsNot Nothing AndAlso response.IsOpen Then
            Await omnitech_shiftstatus()
            Exit Function
        End If

        Await omnitechRegister.OpenShiftAsync()
        ' After opening, the status is read again so the buttons match what the device reports
        ' rather than assuming success.
        Await omnitech_shiftstatus()
    End Function

End Class

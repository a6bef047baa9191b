Imports System.IO.Ports
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen
Imports System.IO.Compression
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports ZeroMQ 'ZeroMQ istifadə olunur.
Imports System.Drawing.Text
Imports DevExpress.XtraTabbedMdi
Imports System.Drawing.Imaging


Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ' ===========================
    ' ===== Omnitech Methods ====
    ' ===========================

    Public Async Function CloseShift_Omnitech() As Task
        ' The register object is created on first use and then reused by later calls.
        If omnitechRegister Is Nothing Then InitializeOmnitechRegister()
        Await omnitechRegister.EnsureLoggedInAsync()


        ' No try/catch here, so login, status or close failures reach the caller unlogged.
        Dim shiftStatus As OmnitechShiftStatusResponse = Await omnitechRegister.ShiftStatusAsync()

        ' A missing status response counts the same as a closed shift. Then nothing is closed, and
        ' the shift display is only refreshed.
        If shiftStatus Is Nothing OrElse Not shiftStatus.IsOpen Then
            Await omnitech_shiftstatus()

        Else
            ' The shift is closed only after the register reports it open. The status is then read
            ' again so the buttons match the new state.
            Await omnitechRegister.CloseShiftAsync()
            Await omnitech_shiftstatus()

        End If
    End Function

    Public Async Function XReport_Omnitech() As Task
        Try

            ' Unlike CloseShift_Omnitech, this does not call EnsureLoggedInAsync before requesting
            ' the report.
            If omnitechRegister Is Nothing Then InitializeOmnitechRegister()
            Await omnitechRegister.XReportAsync()

            SetLabelLogin("Omnitech X hesabatı göndərildi", Color.Green, False)

        Catch ex As Exception
            ' The failure is logged and shown to the user but not rethrown, so callers always see
            ' this task complete normally.
            PerakendeSatisLogger.Write(ex, "Omnitech X hesabatı alınmadı.", NameOf(XReport_Omnitech))
            XtraMessageBox.Show("Omnitech X hesabatı alınarkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ' ===========================
    ' ===== NBA Methods ======
    ' ===========================

    Public Async Function Login_Nba() As Task
        ' The whole form stays disabled until the Finally block, so the user cannot start another
        ' register action during login.
        Me.Enabled = False
        Try

            If SplashScreenManager1 IsNot Nothing Then SplashScreenManager.ShowForm(Me, GetType(WaitForm3), True, True, False)
            If SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then SplashScreenManager.Default.SetWaitFormDescription("NBA kassa ilə əlaqə qurulur, lütfən gözləyin...")
            SetLabelLogin("NBA kassa ilə əlaqə qurulur, lütfən gözləyin...", Color.Black, False)

            InitializeNbaRegister()
            ' The PIN, user name and cash serial come from the current row of
            ' NbaayarBindingSource. The returned token is kept on this form for later status
            ' calls.
            token = Await nbaRegister.LoginAsync(
                Convert.ToString(NbaayarBindingSource.Current("userpin")),
                Convert.ToString(NbaayarBindingSource.Current("userad")),
                Convert.ToString(NbaayarBindingSource.Current("cashseri")))

            ' The token is copied to perakendesatis so the sales window can use the same session.
            perakendesatis.token = Me.token
            SetLabelLogin("NBA giriş uğurludur", Color.Green, False)

            ' The order matters. NbaInfo replaces LabelLogin.Text, and nba_shiftstatus then
            ' appends the shift line. In the reverse order, the shift line would be overwritten.
            Await NbaInfo()
            Await nba_shiftstatus()




        Catch ex As Exception
            ' nba_shiftstatus rethrows its errors, so they also end up here. In every failure
            ' case, all four shift and sales buttons are disabled.
            PerakendeSatisLogger.Write(ex, "NBA giriş uğursuz oldu.", NameOf(Login_Nba))
            SetLabelLogin("NBA kassa ilə əlaqə yoxdur", Color.Red, False)
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
            Me.application_version.Text = ""


        Finally
            ' The splash is closed only if it is still visible, because it may never have been
            ' shown.
            If SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
                SplashScreenManager.CloseForm(False)
            End If
            Me.Enabled = True
        End Try
    End Function

    Public Async Function NbaInfo() As Task
        Try
            If nbaRegister Is Nothing Then InitializeNbaRegister()
            ' A Nothing response leaves both labels unchanged.
            Dim info As NbaInfoResponse = Await nbaRegister.GetInfoAsync()
            If info IsNot Nothing Then
                application_version.Text = "NBA: " & CStr(info.FirmwareVersion) & " " & CStr(info.State)
                application_version.Show()
                LabelLogin.Text = "NBA kassa məlumatları alındı:" & Environment.NewLine &
                                  "Vəziyyət: " & CStr(info.State) & Environment.NewLine &
                                  "Firmware: " & CStr(info.FirmwareVersion)
            End If
        Catch ex As Exception
            ' Errors are swallowed after logging and hiding the version label, so Login_Nba still
            ' goes on to check the shift status.
            PerakendeSatisLogger.Write(ex, "NBA info oxunmadı.", NameOf(NbaInfo))
            application_version.Hide()
        End Try
    End Function
    Public Async Function nba_shiftstatus() As Task
        Try

            If nbaRegister Is Nothing Then InitializeNbaRegister()
            ' Without a token from Login_Nba, the status call cannot be made, so the method fails
            ' early. The Catch block below then disables the buttons.
            If String.IsNullOrWhiteSpace(token) Then
                Throw New InvalidOperationException("NBA giriş tokeni yoxdur.")
            End If

            Dim shiftStatus As NbaShiftStatusResponse = Await nbaRegister.GetShiftStatusAsync(token)
            ' A missing response is treated as a closed shift. When closed, only Open Shift is
            ' enabled. When open, Close Shift, X report and sales are enabled instead.
            Dim isOpen As Boolean = shiftStatus IsNot Nothing AndAlso shiftStatus.ShiftOpen
            ButtonOpenShift.Enabled = Not isOpen
            ButtonCloseShift.Enabled = isOpen
            XReportbutton.Enabled = isOpen
            Buttonsales.Enabled = isOpen
            LabelLogin.ForeColor = If(isOpen, Color.Green, Color.Red)
            ' The shift line is appended to the existing label text rather than replacing it, so
            ' it follows the info text from NbaInfo.
            LabelLogin.Text &= Environment.NewLine & If(isOpen, "Növbə açıqdır", "Növbə bağlıdır")
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription(If(isOpen, "NBA növbəsi açıqdır", "NBA növbəsi bağlıdır"))
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "NBA növbə statusu oxunmadı.", NameOf(nba_shiftstatus))
            SetLabelLogin("NBA kassa ilə əlaqə yoxdur", Color.Red, False)
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
            ' The error is rethrown after the UI is reset, so the caller also sees the failure.
            Throw
        End Try
    End Function

End Class

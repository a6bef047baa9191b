Imports System.Data.SqlClient
Imports DbProcesses
Imports System.Management
Imports Guna.UI2.WinForms
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports System.Text
Imports FastReport
Imports DevExpress.XtraSplashScreen

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Runs the sign-in sequence. It signs in, stores the access token on this form and on
    ''' perakendesatis, then reads the register info and after that the shift status. The order
    ''' matters: DataPayInfo replaces LabelLogin's text and datapay_shiftstatus appends the shift
    ''' line to it, so swapping the two calls would lose the info lines.
    ''' </summary>
    Public Async Function Login_DataPay() As Task
        ' The form stays disabled while the awaits are pending, so the shift and sales buttons
        ' cannot be clicked mid-login. The Finally block always re-enables it, even after a
        ' failure.
        Me.Enabled = False
        Try
            If Me.SplashScreenManager1 IsNot Nothing Then
                ' The wait form is shown only when a splash manager exists, and every later update
                ' to the wait form first checks that it is visible.
                DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(WaitForm3), True, True, False)
            End If
            If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("DataPay kassa ilə əlaqə qurulur, lütfən gözləyin...")
            End If
            Me.LabelLogin.Text = "DataPay kassa ilə əlaqə qurulur, lütfən gözləyin..."
            Me.LabelLogin.ForeColor = Color.Black
            ' This call runs every time, unlike the other methods, which build the client only
            ' when dataPayRegister is Nothing, so each login starts with a freshly built client.
            InitializeDataPayRegister()
            If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("DataPay kassaya giriş olunur...")
            End If
            Dim Lr As DataPayLoginResponse = Await dataPayRegister.LoginAsync()
            ' If LoginAsync throws, no token is assigned and the Catch block disables every shift
            ' and sales button.
            token = Lr.AccessToken
            perakendesatis.token = Me.token
            Me.LabelLogin.Text = "DataPay giriş uğurludur"
            Me.LabelLogin.ForeColor = Color.Green
            ' DataPayInfo and datapay_shiftstatus catch their own errors, so this Catch only sees
            ' failures from client setup, LoginAsync or the splash and label updates.
            Await DataPayInfo()
            Await datapay_shiftstatus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay giriş uğursuz oldu.", "Login_DataPay", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\giris.vb", 2418)
            If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                ' The splash is closed here so the error text is not hidden behind it, and the
                ' visibility check in Finally skips a second close.
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            End If
            Me.LabelLogin.Text = "DataPay kassa ilə əlaqə yoxdur"
            Me.LabelLogin.ForeColor = Color.Red
            Me.ButtonOpenShift.Enabled = False
            Me.ButtonCloseShift.Enabled = False
            Me.XReportbutton.Enabled = False
            Me.Buttonsales.Enabled = False
            Me.application_version.Text = ""
        Finally
            If Me.SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            End If
            Me.Enabled = True
        End Try
    End Function

    ''' <summary>
    ''' Reads token info from the register. It writes the model and state to application_version and
    ''' the company, outlet and serial number into LabelLogin, replacing the label's previous text.
    ''' </summary>
    Public Async Function DataPayInfo() As Task
        Try
            If dataPayRegister Is Nothing Then
                InitializeDataPayRegister()
            End If
            Dim TokenInfo As DataPayTokenInfoResponse = Await dataPayRegister.TokenInfoAsync()
            Me.application_version.Text = "DataPay: " & TokenInfo.CashRegisterModel & " " & TokenInfo.State
            Me.application_version.Show()
            Dim sb As New System.Text.StringBuilder()
            sb.AppendLine("DataPay kassa məlumatları alındı:")
            sb.AppendLine("Şirkət adı: " & TokenInfo.CompanyName)
            sb.AppendLine("Obyekt adı: " & TokenInfo.ObjectName)
            sb.AppendLine("Kassa seriyası: " & TokenInfo.CashboxFactoryNumber)
            Me.LabelLogin.Text = sb.ToString()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay info oxunmadı.", "DataPayInfo", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\giris.vb", 2451)
            ' On failure the version label is hidden rather than cleared, and LabelLogin keeps
            ' whatever text it already had.
            Me.application_version.Hide()
        End Try
    End Function

    ''' <summary>
    ''' Sets the buttons from the shift state. An open shift enables close, X report and sales and
    ''' disables open. A closed shift or a Nothing response does the reverse. The state line is
    ''' appended to LabelLogin, so each refresh adds another line to the existing text.
    ''' </summary>
    Public Async Function datapay_shiftstatus() As Task
        Try
            If dataPayRegister Is Nothing Then
                InitializeDataPayRegister()
            End If
            Dim shiftStatus As DataPayShiftStatusResponse = Await dataPayRegister.ShiftStatusAsync()
            ' A Nothing response is treated exactly like a closed shift.
            If shiftStatus IsNot Nothing AndAlso shiftStatus.IsOpen Then
                Me.ButtonOpenShift.Enabled = False
                Me.ButtonCloseShift.Enabled = True
                Me.XReportbutton.Enabled = True
                Me.Buttonsales.Enabled = True
                Me.LabelLogin.ForeColor = Color.Green
                Me.LabelLogin.Text = Me.LabelLogin.Text & Environment.NewLine & "Növbə açıqdır"
                If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager.Default.SetWaitFormDescription("DataPay növbəsi açıqdır")
                End If
            Else
                Me.ButtonOpenShift.Enabled = True
                Me.ButtonCloseShift.Enabled = False
                Me.XReportbutton.Enabled = False
                Me.Buttonsales.Enabled = False
                Me.LabelLogin.ForeColor = Color.Red
                Me.LabelLogin.Text = Me.LabelLogin.Text & Environment.NewLine & "Növbə bağlıdır"
                If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager.Default.SetWaitFormDescription("DataPay növbəsi bağlıdır")
                End If
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay növbə statusu oxunmadı.", "datapay_shiftstatus", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\giris.vb", 2483)
            If Me.SplashScreenManager1 IsNot Nothing AndAlso Me.SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("DataPay status xətası")
            End If
            ' On error the whole label is replaced, dropping the register info. All four buttons
            ' are disabled, so opening or closing the shift cannot be retried from the buttons
            ' until a new login succeeds.
            Me.LabelLogin.Text = "DataPay kassa ilə əlaqə yoxdur"
            Me.LabelLogin.ForeColor = Color.Red
            Me.ButtonOpenShift.Enabled = False
            Me.ButtonCloseShift.Enabled = False
            Me.XReportbutton.Enabled = False
            Me.Buttonsales.Enabled = False
        End Try
    End Function

    ''' <summary>
    ''' Checks the status first so an already open shift is not opened again, and either path ends
    ''' by refreshing the buttons. Exceptions are not caught here and reach the caller.
    ''' </summary>
    Public Async Function OpenShift_DataPay() As Task
        If dataPayRegister Is Nothing Then
            InitializeDataPayRegister()
        End If
        Dim shiftStatus As DataPayShiftStatusResponse = Await dataPayRegister.ShiftStatusAsync()
        If shiftStatus IsNot Nothing AndAlso shiftStatus.IsOpen Then
            Await datapay_shiftstatus()
            Return
        End If

        Await dataPayRegister.OpenShiftAsync(DataPayCashierName())
        Await datapay_shiftstatus()
    End Function

    ''' <summary>
    ''' Works like OpenShift_DataPay in reverse: it closes only when the status reports the shift
    ''' open, and a Nothing status counts as closed and just refreshes. Errors propagate to the
    ''' caller.
    ''' </summary>
    Public Async Function CloseShift_DataPay() As Task
        If dataPayRegister Is Nothing Then
            InitializeDataPayRegister()
        End If
        Dim shiftStatus As DataPayShiftStatusResponse = Await dataPayRegister.ShiftStatusAsync()
        If shiftStatus Is Nothing OrElse Not shiftStatus.IsOpen Then
            Await datapay_shiftstatus()
            Return
        End If

        Await dataPayRegister.CloseShiftAsync()
        Await datapay_shiftstatus()
    End Function
End Class

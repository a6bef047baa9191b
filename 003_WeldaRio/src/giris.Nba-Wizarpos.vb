Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports System.IO.Compression
Imports Newtonsoft.Json
Imports System.Management
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Opens a shift on the NBA register only when the status it reports is not already open.
    ''' Either way it ends by calling nba_shiftstatus, so the form reflects the register's current
    ''' state. Exceptions from the status and open calls reach the caller, unlike in XReport_Nba.
    ''' </summary>
    Public Async Function OpenShift_Nba() As Task
        ' Creates the register on first use, so any of these NBA methods can run before explicit
        ' setup.
        If nbaRegister Is Nothing Then
            InitializeNbaRegister()
        End If

        ' A blank or whitespace token means no login value is stored, so the method throws before
        ' contacting the register.
        If String.IsNullOrWhiteSpace(token) Then
            Throw New InvalidOperationException("NBA giriş tokeni yoxdur.")
        End If

        Dim nbaStatus = Await nbaRegister.GetShiftStatusAsync(token)

        ' A Nothing status counts as closed, so in that case the open request is sent.
        If nbaStatus IsNot Nothing AndAlso nbaStatus.ShiftOpen Then
            Await nba_shiftstatus()
        Else
            Await nbaRegister.OpenShiftAsync(token)
            Await nba_shiftstatus()
        End If
    End Function

    ''' <summary>
    ''' Mirrors OpenShift_Nba. The close request, carrying the NbaCashierName() value, is sent only
    ''' when the status is non-null and open. A Nothing status skips the close and just refreshes
    ''' the state.
    ''' </summary>
    Public Async Function CloseShift_Nba() As Task
        If nbaRegister Is Nothing Then
            InitializeNbaRegister()
        End If

        If String.IsNullOrWhiteSpace(token) Then
            Throw New InvalidOperationException("NBA giriş tokeni yoxdur.")
        End If

        Dim nbaStatus = Await nbaRegister.GetShiftStatusAsync(token)

        If nbaStatus Is Nothing OrElse Not nbaStatus.ShiftOpen Then
            Await nba_shiftstatus()
        Else
            Await nbaRegister.CloseShiftAsync(token, NbaCashierName())
            Await nba_shiftstatus()
        End If
    End Function

    ''' <summary>
    ''' Every failure is caught, logged and shown in a message box, so callers never receive an
    ''' exception. The green label is set only after XReportAsync completes without throwing.
    ''' </summary>
    Public Async Function XReport_Nba() As Task
        Try
            If nbaRegister Is Nothing Then
                InitializeNbaRegister()
            End If

            If String.IsNullOrWhiteSpace(token) Then
                Throw New InvalidOperationException("NBA giriş tokeni yoxdur.")
            End If

            Await nbaRegister.XReportAsync(token)
            SetLabelLogin("NBA X hesabatı göndərildi", Color.Green, False)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "NBA X hesabatı alınmadı.")
            XtraMessageBox.Show("NBA X hesabatı alınarkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Runs the Wizarpos login sequence with the whole form disabled. It creates the register, logs
    ''' in, stores the access token in token, loads register info and then checks the shift, which
    ''' sets the buttons. Each stage updates LabelLogin and, when it is visible, the wait form text.
    ''' </summary>
    Public Async Function Login_Wizarpos() As Task
        Me.Enabled = False
        Try
            ' The splash is requested only if the manager component exists. Later text updates
            ' also check visibility, since the form may not be showing.
            If SplashScreenManager1 IsNot Nothing Then
                SplashScreenManager.ShowForm(Me, GetType(WaitForm3), True, True, False)
            End If
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Kassa ilə əlaqə qurulur, lütfən gözləyin...")
            End If

            LabelLogin.Text = "Kassa ilə əlaqə qurulur, lütfən gözləyin..."
            LabelLogin.ForeColor = Color.Black

            InitializeCashRegister()

            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Kassaya giriş olunur, lütfən gözləyin...")
            End If

            LabelLogin.Text = "Kassaya giriş olunur, lütfən gözləyin..."

            Dim loginResponse As KasLoginResponse = Await cashRegister.KasLoginAsync()
            ' If Data or AccessToken is Nothing, this line raises. Control then goes to the Catch,
            ' which leaves every action button disabled.
            token = loginResponse.Data.AccessToken.ToString()

            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Giriş uğurlu")
            End If

            LabelLogin.Text = "Giriş uğurlu"
            LabelLogin.ForeColor = Color.Green

            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Kassa məlumatları alınır...")
            End If

            LabelLogin.Text = "Kassa məlumatları alınır..."

            Await KasInfo_Wizarpos()

            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager.Default.SetWaitFormDescription("Növbənin vəziyyəti yoxlanılır...")
            End If

            ' The shift check appends its result on a new line to whatever LabelLogin holds after
            ' KasInfo_Wizarpos.
            Await wizarpos_shiftstatus()

        Catch ex As Exception

            ' Any failure disables all four buttons and clears application_version, so no shift or
            ' sales action is possible until a login succeeds.
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
                SplashScreenManager.CloseForm(False)
            End If

            LabelLogin.Text = "Kassa ilə əlaqə yoxdur"
            LabelLogin.ForeColor = Color.Red

            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
            application_version.Text = ""
        Finally

            ' The visibility check is needed because the Catch may already have closed the splash.
            ' The form is re-enabled on every path.
            If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
                SplashScreenManager.CloseForm(False)
            End If
            Me.Enabled = True
        End Try
    End Function

    ''' <summary>
    ''' Reads the shift state from cashRegister, which Login_Wizarpos must have created first. It
    ''' applies one of two opposite button sets: an open shift enables close, X report and sales and
    ''' disables open, and a closed shift does the reverse.
    ''' </summary>
    Public Async Function wizarpos_shiftstatus() As Task
        Try
            Dim shiftResponse As KasShiftResponse = Await cashRegister.GetKasShiftAsync()
            Dim status As String

            If shiftResponse.Data.ShiftOpen Then
                ButtonOpenShift.Enabled = False
                ButtonCloseShift.Enabled = True
                XReportbutton.Enabled = True
                Buttonsales.Enabled = True

                status = "Növbə açıqdır"
                LabelLogin.ForeColor = Color.Green
            Else
                ButtonOpenShift.Enabled = True
                ButtonCloseShift.Enabled = False
                XReportbutton.Enabled = False
                Buttonsales.Enabled = False
                status = "Növbə bağlıdır"
                LabelLogin.ForeColor = Color.Red
            End If

            WaitForm3.LabelControl1.Text = "Növbənin vəziyyəti müəyyən edildi: " & status
            ' += keeps the earlier label text and adds the status below it.
            LabelLogin.Text += Environment.NewLine & status
        Catch ex As Exception
            WaitForm3.LabelControl1.Text = "Xəta baş verdi"
            LabelLogin.Text = "Kassa ilə əlaqə yoxdur"
            LabelLogin.ForeColor = Color.Red
            XtraMessageBox.Show("Növbənin vəziyyəti yoxlanarkən bir səhv baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = False
            XReportbutton.Enabled = False
            Buttonsales.Enabled = False
        End Try
    End Function

End Class

Imports DevExpress.XtraEditors
Imports System.IO.Compression
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Net.Http
Imports System.Text.Json
Imports System.Management
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports System.Net.Mail
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars.FluentDesignSystem
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Data.OleDb
Imports System.Security.Principal

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Logs the cashier in to whichever fiscal cash register provider the settings name, then reads
    ''' register details and shift state by sending commands to the ip and port in the current
    ''' NbaayarBindingSource row. The provider switch shows the cash register tab before awaiting
    ''' that provider's login routine, and falls back to the second tab when no known provider is
    ''' set. shiftstatus and getinfo each build a CashRegisterCommand from that same row and report
    ''' through SetLabelLogin, so whichever finishes last owns the login label. Load prepares the
    ''' PIN box and status bar, and two clickable items open the support contact window.
    ''' </summary>
    Private Async Function LoginSelectedFiscalProviderAsync() As Task
        ' 1. Seçilmiş fiskal provayderi alırıq
        Dim selectedProvider As FiscalRegisterProvider = FiscalRegisterSettings.CurrentProvider()
        ' 2. Seçimə görə Login_* funksiyalarından birini çağırırıq:
        Select Case selectedProvider
            ' Every known provider shows the same tab first, so the tab is already visible even if
            ' the awaited login routine throws.
            Case FiscalRegisterProvider.WizarPOS
                Me.cashpostabpage.Show()
                Await Login_Wizarpos()
            Case FiscalRegisterProvider.DataPay
                Me.cashpostabpage.Show()
                Await Login_DataPay()
            Case FiscalRegisterProvider.Omnitech
                Me.cashpostabpage.Show()
                Await Login_Omnitech()
            Case FiscalRegisterProvider.NBA
                Me.cashpostabpage.Show()
                Await Login_Nba()
            Case FiscalRegisterProvider.CashPOS
                Me.cashpostabpage.Show()
                Await loginol()
            Case Else
                Me.XtraTabPage2.Show() ' Fiskal provayder seçilməyibsə - əsas səhifə
        End Select
    End Function

    Public Async Function shiftstatus() As Task
        ' Current returns the selected row, and both values are read by column name; the port text
        ' is then converted with CInt for the command.
        Dim _ip As String = NbaayarBindingSource.Current("ip")
        Dim _port As String = NbaayarBindingSource.Current("port")
        Dim cashCmd = New CashRegisterCommand(Of ShiftStatusParameters)("getShiftStatus", _ip, CInt(_port), False)
        ' Only the token field is sent as the request's parameter.
        cashCmd.Data = New ShiftStatusParameters With {
            .AccessToken = token
        }
        ' Komandanı göndəririk:
        Try
            Dim shiftStatusData As ResponseModel(Of ShiftStatusResponseData) = Await cashCmd.ExecuteAsync(Of ShiftStatusResponseData)(10)

            ' A true ShiftOpen enables the controls with a green label, and false disables them
            ' with a red one, so the controls follow the shift state after each check.
            If shiftStatusData.Data.ShiftOpen Then
                SetControlsState(True) ' Növbə açıqdır
                SetLabelLogin("Növbə açıqdır", Color.Green, True)
            Else
                SetControlsState(False) ' Növbə bağlıdır
                SetLabelLogin("Növbə bağlıdır", Color.Red, True)
            End If
        Catch ex As Exception
            ' On any failure, including an unreachable register or a response without Data, the
            ' control state is left unchanged and only the label and an error box report it.
            SetLabelLogin("Növbənin vəziyyəti yoxlanarkən xəta baş verdi", Color.Red, True)
            CustomMessageError.Show("Növbənin vəziyyəti yoxlanarkən xəta baş verdi: " & ex.Message & vbCrLf & "Xətanın səbəbini öyrənmək üçün log faylına baxın.")

        End Try
    End Function

    Public Async Function getinfo() As Task
        ' The splash opens before any work, so the Finally below always closes it, whether the
        ' request succeeds or fails.
        ShowSplash($"Məlumatlar yüklənir, lütfən gözləyin...")
        Dim _ip As String = NbaayarBindingSource.Current("ip")
        Dim _port As String = NbaayarBindingSource.Current("port")
        Dim cashCmd = New CashRegisterCommand(Of GetInfoParameters)("getInfo", _ip, CInt(_port), False)
        cashCmd.Data = New GetInfoParameters()
        Try
            Dim shiftStatusData As ResponseModel(Of GetInfoResponseData) = Await cashCmd.ExecuteAsync(Of GetInfoResponseData)(10)
            ' Company and object names go on two lines of the login label in black, replacing any
            ' earlier shift message.
            SetLabelLogin($"Şirkət: {shiftStatusData.Data.company_name}" & Environment.NewLine & $"Obyekt: {shiftStatusData.Data.object_name}", Color.Black, True)
            application_version.Text = shiftStatusData.Data.application_version
        Catch ex As Exception
            ' On failure only the version text is cleared; the login label keeps its previous text
            ' and no error is shown.
            application_version.Text = ""
        Finally
            CloseSplash()
        End Try
    End Function

    Public Async Sub giris_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim guna2TextBox As TextBox
            ' The Guna text box hosts an inner TextBox as its first child; TryCast gives Nothing
            ' if that child is another kind of control, and the font styling is then skipped.
            guna2TextBox = TryCast(Guna2TextBox1.Controls(0), TextBox)
            If guna2TextBox IsNot Nothing Then
                guna2TextBox.Font = New Font("Segoe UI", 12, FontStyle.Bold)
                guna2TextBox.ForeColor = Color.Gray
            End If
            Guna2TextBox1.PlaceholderText = "Pin Kodu Daxil Edin"
            ' These four status items are hidden on every load.
            lisensebarctaticitem.Visibility = BarItemVisibility.Never
            BarStaticItem2.Visibility = BarItemVisibility.Never
            BarStaticItem3.Visibility = BarItemVisibility.Never
            BarStaticItem1.Visibility = BarItemVisibility.Never

            BarStaticItem4.Caption = My.Settings.versiya
            ConfigureUpdateStatusIndicator()

            ' Focus goes to the PIN box before the backup, folder and update checks run.
            Guna2TextBox1.Focus()
            Try
                CheckBackupStatus()
                HideFolder("C:\Miterodb")
            Catch ex As Exception
            End Try

            ApplyDemoModeVisualState()
            BeginWyUpdateStatusCheck(True)
        Catch ex As Exception
        End Try
    End Sub

    Private Async Sub BarStaticItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarStaticItem6.ItemClick
        Try
            ' The support window opens through ShowIfOnlineAsync with this form as owner; any
            ' exception it raises is shown as a warning instead of escaping the async handler.
            Await SupportContactForm.ShowIfOnlineAsync(Me)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Bizə yazın", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Async Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        Try
            ' Same behavior as the status bar item, so either click path reaches the support
            ' window.
            Await SupportContactForm.ShowIfOnlineAsync(Me)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Bizə yazın", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Class
